Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'Booster_Tab_Close_Web_Browsers_CheckBox
        '
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.Name = "Booster_Tab_Close_Web_Browsers_CheckBox"
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.Size = New System.Drawing.Size(194, 17)
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.TabIndex = 79
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.Text = "Close web browsers and services"
        Me.Booster_Tab_Close_Web_Browsers_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Stop_Windows_Services_CheckBox
        '
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.AutoSize = True
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.Location = New System.Drawing.Point(282, 75)
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.Name = "Booster_Tab_Stop_Windows_Services_CheckBox"
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.Size = New System.Drawing.Size(216, 17)
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.TabIndex = 78
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.Text = "Pause unnecessary Windows services"
        Me.Booster_Tab_Stop_Windows_Services_CheckBox.UseVisualStyleBackColor = True
        '
        'Booster_Tab_Stop_Windows_Explorer_CheckBox
        '
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.AutoSize = True
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.Location = New System.Drawing.Point(282, 104)
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.Name = "Booster_Tab_Stop_Windows_Explorer_CheckBox"
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.Size = New System.Drawing.Size(218, 17)
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.TabIndex = 77
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.Text = "Pause Windows Explorer and Taskbar"
        Me.Booster_Tab_Stop_Windows_Explorer_CheckBox.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.Color.Chartreuse
        Me.Label75.Location = New System.Drawing.Point(475, 3)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(282, 35)
        Me.Label75.TabIndex = 76
        Me.Label75.Text = "-------If you need to make a change to the TAB Control enable AUTOSCROLL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on MAIN Tab Control then you will" &
    " see all items------"
        Me.Label75.Visible = False
        '
        'Booster_Tab_Overall_ProgressBar_Value_Label
        '
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.Location = New System.Drawing.Point(604, 401)
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.Name = "Booster_Tab_Overall_ProgressBar_Value_Label"
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.Size = New System.Drawing.Size(28, 21)
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.TabIndex = 75
        Me.Booster_Tab_Overall_ProgressBar_Value_Label.Text = "00"
        '
        'Booster_Tab_HDD_ProgressBar_Value_Label
        '
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.Location = New System.Drawing.Point(737, 383)
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.Name = "Booster_Tab_HDD_ProgressBar_Value_Label"
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.Size = New System.Drawing.Size(19, 13)
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.TabIndex = 74
        Me.Booster_Tab_HDD_ProgressBar_Value_Label.Text = "00"
        '
        'Booster_Tab_Ram_ProgressBar_Value_Label
        '
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.Location = New System.Drawing.Point(737, 362)
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.Name = "Booster_Tab_Ram_ProgressBar_Value_Label"
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.Size = New System.Drawing.Size(19, 13)
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.TabIndex = 73
        Me.Booster_Tab_Ram_ProgressBar_Value_Label.Text = "00"
        '
        'Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label
        '
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.Location = New System.Drawing.Point(387, 383)
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.Name = "Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label"
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.Size = New System.Drawing.Size(19, 13)
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.TabIndex = 72
        Me.Booster_Tab_Gaming_Graphics_ProgressBar_Value_Label.Text = "00"
        '
        'Booster_Tab_Graphics_ProgressBar_Value_Label
        '
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.Location = New System.Drawing.Point(387, 362)
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.Name = "Booster_Tab_Graphics_ProgressBar_Value_Label"
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.Size = New System.Drawing.Size(19, 13)
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.TabIndex = 71
        Me.Booster_Tab_Graphics_ProgressBar_Value_Label.Text = "00"
        '
        'Booster_Tab_CPU_ProgressBar_Value_Label
        '
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.AutoSize = True
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.Location = New System.Drawing.Point(387, 341)
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.Name = "Booster_Tab_CPU_ProgressBar_Value_Label"
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.Size = New System.Drawing.Size(19, 13)
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.TabIndex = 70
        Me.Booster_Tab_CPU_ProgressBar_Value_Label.Text = "00"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(127, 401)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(115, 21)
        Me.Label73.TabIndex = 69
        Me.Label73.Text = "Overall Score:"
        '
        'Booster_Tab_Overall_ProgressBar
        '
        Me.Booster_Tab_Overall_ProgressBar.Location = New System.Drawing.Point(248, 401)
        Me.Booster_Tab_Overall_ProgressBar.Maximum = 10
        Me.Booster_Tab_Overall_ProgressBar.Name = "Booster_Tab_Overall_ProgressBar"
        Me.Booster_Tab_Overall_ProgressBar.Size = New System.Drawing.Size(350, 21)
        Me.Booster_Tab_Overall_ProgressBar.Step = 1
        Me.Booster_Tab_Overall_ProgressBar.TabIndex = 68
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(445, 362)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(34, 13)
        Me.Label65.TabIndex = 67
        Me.Label65.Text = "RAM:"
        '
        'Booster_Tab_HDD_ProgressBar
        '
        Me.Booster_Tab_HDD_ProgressBar.Location = New System.Drawing.Point(485, 381)
        Me.Booster_Tab_HDD_ProgressBar.Maximum = 10
        Me.Booster_Tab_HDD_ProgressBar.Name = "Booster_Tab_HDD_ProgressBar"
        Me.Booster_Tab_HDD_ProgressBar.Size = New System.Drawing.Size(250, 15)
        Me.Booster_Tab_HDD_ProgressBar.Step = 1
        Me.Booster_Tab_HDD_ProgressBar.TabIndex = 66
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(31, 383)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(98, 13)
        Me.Label66.TabIndex = 65
        Me.Label66.Text = "Gaming Graphics:"
        '
        'Booster_Tab_Ram_ProgressBar
        '
        Me.Booster_Tab_Ram_ProgressBar.Location = New System.Drawing.Point(485, 360)
        Me.Booster_Tab_Ram_ProgressBar.Maximum = 10
        Me.Booster_Tab_Ram_ProgressBar.Name = "Booster_Tab_Ram_ProgressBar"
        Me.Booster_Tab_Ram_ProgressBar.Size = New System.Drawing.Size(250, 15)
        Me.Booster_Tab_Ram_ProgressBar.Step = 1
        Me.Booster_Tab_Ram_ProgressBar.TabIndex = 64
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(414, 383)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 13)
        Me.Label61.TabIndex = 63
        Me.Label61.Text = "Main Drive:"
        '
        'Booster_Tab_Gaming_Graphics_ProgressBar
        '
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.Location = New System.Drawing.Point(135, 381)
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.Maximum = 10
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.Name = "Booster_Tab_Gaming_Graphics_ProgressBar"
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.Size = New System.Drawing.Size(250, 15)
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.Step = 1
        Me.Booster_Tab_Gaming_Graphics_ProgressBar.TabIndex = 62
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(74, 362)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 13)
        Me.Label60.TabIndex = 61
        Me.Label60.Text = "Graphics:"
        '
        'Booster_Tab_Graphics_ProgressBar
        '
        Me.Booster_Tab_Graphics_ProgressBar.Location = New System.Drawing.Point(135, 360)
        Me.Booster_Tab_Graphics_ProgressBar.Maximum = 10
        Me.Booster_Tab_Graphics_ProgressBar.Name = "Booster_Tab_Graphics_ProgressBar"
        Me.Booster_Tab_Graphics_ProgressBar.Size = New System.Drawing.Size(250, 15)
        Me.Booster_Tab_Graphics_ProgressBar.Step = 1
        Me.Booster_Tab_Graphics_ProgressBar.TabIndex = 60
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(98, 341)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(31, 13)
        Me.Label57.TabIndex = 59
        Me.Label57.Text = "CPU:"
        '
        'Booster_Tab_CPU_ProgressBar
        '
        Me.Booster_Tab_CPU_ProgressBar.Location = New System.Drawing.Point(135, 339)
        Me.Booster_Tab_CPU_ProgressBar.Maximum = 10
        Me.Booster_Tab_CPU_ProgressBar.Name = "Booster_Tab_CPU_ProgressBar"
        Me.Booster_Tab_CPU_ProgressBar.Size = New System.Drawing.Size(250, 15)
        Me.Booster_Tab_CPU_ProgressBar.Step = 1
        Me.Booster_Tab_CPU_ProgressBar.TabIndex = 58
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(563, 328)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(172, 17)
        Me.Label56.TabIndex = 57
        Me.Label56.Text = "Windows Experience Score"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(39, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(387, 17)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Select the optimisations below to boost your gaming experience."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(16, 319)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(767, 5)
        Me.Panel4.TabIndex = 55
        '
        'TabPage4
        '
        Me.TabPage4.AutoScrollMargin = New System.Drawing.Size(0, 10)
        Me.TabPage4.BackColor = System.Drawing.Color.DimGray
        Me.TabPage4.Controls.Add(Me.Network_Tab_TabControl_Ping_Tool_Label)
        Me.TabPage4.Controls.Add(Me.Network_Tab_Menu_Border_Panel)
        Me.TabPage4.Controls.Add(Me.Network_Tab_TabControl_Server_Status_Label)
        Me.TabPage4.Controls.Add(Me.Network_Tab_TabControl_Troubleshoot_Label)
        Me.TabPage4.Controls.Add(Me.Network_Tab_TabControl_Panel)
        Me.TabPage4.Controls.Add(Me.Internet_Connection_Label)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Location = New System.Drawing.Point(4, 36)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(763, 420)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Network"
        '
        'Network_Tab_TabControl_Ping_Tool_Label
        '
        Me.Network_Tab_TabControl_Ping_Tool_Label.AutoSize = True
        Me.Network_Tab_TabControl_Ping_Tool_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Network_Tab_TabControl_Ping_Tool_Label.ForeColor = System.Drawing.Color.White
        Me.Network_Tab_TabControl_Ping_Tool_Label.Location = New System.Drawing.Point(332, 10)
        Me.Network_Tab_TabControl_Ping_Tool_Label.Name = "Network_Tab_TabControl_Ping_Tool_Label"
        Me.Network_Tab_TabControl_Ping_Tool_Label.Size = New System.Drawing.Size(67, 17)
        Me.Network_Tab_TabControl_Ping_Tool_Label.TabIndex = 55
        Me.Network_Tab_TabControl_Ping_Tool_Label.Text = "Ping Tool"
        '
        'Network_Tab_Menu_Border_Panel
        '
        Me.Network_Tab_Menu_Border_Panel.BackColor = System.Drawing.Color.Black
        Me.Network_Tab_Menu_Border_Panel.Location = New System.Drawing.Point(12, 33)
        Me.Network_Tab_Menu_Border_Panel.Name = "Network_Tab_Menu_Border_Panel"
        Me.Network_Tab_Menu_Border_Panel.Size = New System.Drawing.Size(757, 5)
        Me.Network_Tab_Menu_Border_Panel.TabIndex = 54
        '
        'Network_Tab_TabControl_Server_Status_Label
        '
        Me.Network_Tab_TabControl_Server_Status_Label.AutoSize = True
        Me.Network_Tab_TabControl_Server_Status_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Network_Tab_TabControl_Server_Status_Label.ForeColor = System.Drawing.Color.White
        Me.Network_Tab_TabControl_Server_Status_Label.Location = New System.Drawing.Point(170, 10)
        Me.Network_Tab_TabControl_Server_Status_Label.Name = "Network_Tab_TabControl_Server_Status_Label"
        Me.Network_Tab_TabControl_Server_Status_Label.Size = New System.Drawing.Size(89, 17)
        Me.Network_Tab_TabControl_Server_Status_Label.TabIndex = 53
        Me.Network_Tab_TabControl_Server_Status_Label.Text = "Server Status"
        '
        'Network_Tab_TabControl_Troubleshoot_Label
        '
        Me.Network_Tab_TabControl_Troubleshoot_Label.AutoSize = True
        Me.Network_Tab_TabControl_Troubleshoot_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Network_Tab_TabControl_Troubleshoot_Label.ForeColor = System.Drawing.Color.White
        Me.Network_Tab_TabControl_Troubleshoot_Label.Location = New System.Drawing.Point(40, 10)
        Me.Network_Tab_TabControl_Troubleshoot_Label.Name = "Network_Tab_TabControl_Troubleshoot_Label"
        Me.Network_Tab_TabControl_Troubleshoot_Label.Size = New System.Drawing.Size(90, 17)
        Me.Network_Tab_TabControl_Troubleshoot_Label.TabIndex = 52
        Me.Network_Tab_TabControl_Troubleshoot_Label.Text = "Troubleshoot"
        '
        'Network_Tab_TabControl_Panel
        '
        Me.Network_Tab_TabControl_Panel.Controls.Add(Me.Network_Tab_TabControl)
        Me.Network_Tab_TabControl_Panel.Location = New System.Drawing.Point(30, 40)
        Me.Network_Tab_TabControl_Panel.Name = "Network_Tab_TabControl_Panel"
        Me.Network_Tab_TabControl_Panel.Size = New System.Drawing.Size(732, 378)
        Me.Network_Tab_TabControl_Panel.TabIndex = 51
        '
        'Network_Tab_TabControl
        '
        Me.Network_Tab_TabControl.Controls.Add(Me.TabPage12)
        Me.Network_Tab_TabControl.Controls.Add(Me.TabPage13)
        Me.Network_Tab_TabControl.Controls.Add(Me.TabPage34)
        Me.Network_Tab_TabControl.Location = New System.Drawing.Point(-10, -9)
        Me.Network_Tab_TabControl.Name = "Network_Tab_TabControl"
        Me.Network_Tab_TabControl.SelectedIndex = 0
        Me.Network_Tab_TabControl.Size = New System.Drawing.Size(749, 393)
        Me.Network_Tab_TabControl.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.DimGray
        Me.TabPage12.Controls.Add(Me.Label68)
        Me.TabPage12.Controls.Add(Me.Label70)
        Me.TabPage12.Controls.Add(Me.Label20)
        Me.TabPage12.Controls.Add(Me.Remove_Network_Adapter_CheckBox)
        Me.TabPage12.Controls.Add(Me.DNS_Clean_Button)
        Me.TabPage12.Controls.Add(Me.Change_IP_Button)
        Me.TabPage12.Controls.Add(Me.Remove_Network_Adapters_Label)
        Me.TabPage12.Controls.Add(Me.Label21)
        Me.TabPage12.Controls.Add(Me.Label67)
        Me.TabPage12.Controls.Add(Me.Reset_Network_Adapter_Button)
        Me.TabPage12.Controls.Add(Me.Remove_Network_Adapter_Button)
        Me.TabPage12.Controls.Add(Me.Label27)
        Me.TabPage12.Controls.Add(Me.DNS_Clean_Label)
        Me.TabPage12.Controls.Add(Me.Change_IP_Label)
        Me.TabPage12.Controls.Add(Me.Reset_Network_Adapter_Label)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(741, 367)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Troubleshoot"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label68.Location = New System.Drawing.Point(358, 224)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 13)
        Me.Label68.TabIndex = 48
        Me.Label68.Text = "Pro"
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.Red
        Me.Label70.Location = New System.Drawing.Point(20, 256)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(210, 33)
        Me.Label70.TabIndex = 60
        Me.Label70.Text = "You will need to be running Easy Gamer Utility as a administrator."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(18, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(155, 20)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Clear DNS cache files"
        '
        'Remove_Network_Adapter_CheckBox
        '
        Me.Remove_Network_Adapter_CheckBox.AutoSize = True
        Me.Remove_Network_Adapter_CheckBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Remove_Network_Adapter_CheckBox.Location = New System.Drawing.Point(236, 276)
        Me.Remove_Network_Adapter_CheckBox.Name = "Remove_Network_Adapter_CheckBox"
        Me.Remove_Network_Adapter_CheckBox.Size = New System.Drawing.Size(408, 17)
        Me.Remove_Network_Adapter_CheckBox.TabIndex = 49
        Me.Remove_Network_Adapter_CheckBox.Text = "Tick the checkbox to proceed and agree that you accept full responsibility." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Remove_Network_Adapter_CheckBox.UseVisualStyleBackColor = True
        '
        'DNS_Clean_Button
        '
        Me.DNS_Clean_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.DNS_Clean_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DNS_Clean_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNS_Clean_Button.ForeColor = System.Drawing.Color.White
        Me.DNS_Clean_Button.Location = New System.Drawing.Point(236, 15)
        Me.DNS_Clean_Button.Name = "DNS_Clean_Button"
        Me.DNS_Clean_Button.Size = New System.Drawing.Size(150, 50)
        Me.DNS_Clean_Button.TabIndex = 8
        Me.DNS_Clean_Button.Text = "Clean"
        Me.DNS_Clean_Button.UseVisualStyleBackColor = True
        '
        'Change_IP_Button
        '
        Me.Change_IP_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Change_IP_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Change_IP_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_IP_Button.ForeColor = System.Drawing.Color.White
        Me.Change_IP_Button.Location = New System.Drawing.Point(236, 71)
        Me.Change_IP_Button.Name = "Change_IP_Button"
        Me.Change_IP_Button.Size = New System.Drawing.Size(150, 50)
        Me.Change_IP_Button.TabIndex = 10
        Me.Change_IP_Button.Text = "Change"
        Me.Change_IP_Button.UseVisualStyleBackColor = True
        '
        'Remove_Network_Adapters_Label
        '
        Me.Remove_Network_Adapters_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove_Network_Adapters_Label.ForeColor = System.Drawing.Color.White
        Me.Remove_Network_Adapters_Label.Location = New System.Drawing.Point(392, 220)
        Me.Remove_Network_Adapters_Label.Name = "Remove_Network_Adapters_Label"
        Me.Remove_Network_Adapters_Label.Size = New System.Drawing.Size(313, 50)
        Me.Remove_Network_Adapters_Label.TabIndex = 47
        Me.Remove_Network_Adapters_Label.Text = "Finished"
        Me.Remove_Network_Adapters_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Remove_Network_Adapters_Label.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(17, 85)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(173, 20)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Change local IP address"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(17, 236)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(196, 20)
        Me.Label67.TabIndex = 46
        Me.Label67.Text = "Remove Network adapters"
        '
        'Reset_Network_Adapter_Button
        '
        Me.Reset_Network_Adapter_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Reset_Network_Adapter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Reset_Network_Adapter_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_Network_Adapter_Button.ForeColor = System.Drawing.Color.White
        Me.Reset_Network_Adapter_Button.Location = New System.Drawing.Point(236, 127)
        Me.Reset_Network_Adapter_Button.Name = "Reset_Network_Adapter_Button"
        Me.Reset_Network_Adapter_Button.Size = New System.Drawing.Size(150, 50)
        Me.Reset_Network_Adapter_Button.TabIndex = 29
        Me.Reset_Network_Adapter_Button.Text = "Reset"
        Me.Reset_Network_Adapter_Button.UseVisualStyleBackColor = True
        '
        'Remove_Network_Adapter_Button
        '
        Me.Remove_Network_Adapter_Button.Enabled = False
        Me.Remove_Network_Adapter_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Remove_Network_Adapter_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove_Network_Adapter_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove_Network_Adapter_Button.ForeColor = System.Drawing.Color.White
        Me.Remove_Network_Adapter_Button.Location = New System.Drawing.Point(236, 220)
        Me.Remove_Network_Adapter_Button.Name = "Remove_Network_Adapter_Button"
        Me.Remove_Network_Adapter_Button.Size = New System.Drawing.Size(150, 50)
        Me.Remove_Network_Adapter_Button.TabIndex = 45
        Me.Remove_Network_Adapter_Button.Text = "Remove"
        Me.Remove_Network_Adapter_Button.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(17, 141)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(171, 20)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Reset Network adapter"
        '
        'DNS_Clean_Label
        '
        Me.DNS_Clean_Label.AutoSize = True
        Me.DNS_Clean_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DNS_Clean_Label.ForeColor = System.Drawing.Color.White
        Me.DNS_Clean_Label.Location = New System.Drawing.Point(392, 29)
        Me.DNS_Clean_Label.Name = "DNS_Clean_Label"
        Me.DNS_Clean_Label.Size = New System.Drawing.Size(76, 20)
        Me.DNS_Clean_Label.TabIndex = 31
        Me.DNS_Clean_Label.Text = "Complete"
        Me.DNS_Clean_Label.Visible = False
        '
        'Change_IP_Label
        '
        Me.Change_IP_Label.AutoSize = True
        Me.Change_IP_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_IP_Label.ForeColor = System.Drawing.Color.White
        Me.Change_IP_Label.Location = New System.Drawing.Point(392, 85)
        Me.Change_IP_Label.Name = "Change_IP_Label"
        Me.Change_IP_Label.Size = New System.Drawing.Size(76, 20)
        Me.Change_IP_Label.TabIndex = 32
        Me.Change_IP_Label.Text = "Complete"
        Me.Change_IP_Label.Visible = False
        '
        'Reset_Network_Adapter_Label
        '
        Me.Reset_Network_Adapter_Label.AutoSize = True
        Me.Reset_Network_Adapter_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_Network_Adapter_Label.ForeColor = System.Drawing.Color.White
        Me.Reset_Network_Adapter_Label.Location = New System.Drawing.Point(392, 141)
        Me.Reset_Network_Adapter_Label.Name = "Reset_Network_Adapter_Label"
        Me.Reset_Network_Adapter_Label.Size = New System.Drawing.Size(276, 20)
        Me.Reset_Network_Adapter_Label.TabIndex = 33
        Me.Reset_Network_Adapter_Label.Text = "Complete, Now restart your computer"
        Me.Reset_Network_Adapter_Label.Visible = False
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.DimGray
        Me.TabPage13.Controls.Add(Me.Server_Status_Button)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.Local_IP_Label)
        Me.TabPage13.Controls.Add(Me.Server_Status_Label)
        Me.TabPage13.Controls.Add(Me.Server_Status_Ping_Label)
        Me.TabPage13.Controls.Add(Me.Label26)
        Me.TabPage13.Controls.Add(Me.Server_Status_IP_TextBox)
        Me.TabPage13.Controls.Add(Me.Label25)
        Me.TabPage13.Controls.Add(Me.Server_Status_Quality_Button)
        Me.TabPage13.Controls.Add(Me.Server_Status_Quality_TextBox1)
        Me.TabPage13.Controls.Add(Me.Server_Status_Quality_TextBox)
        Me.TabPage13.Controls.Add(Me.Server_Status_Quality_Label)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(741, 367)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Server Status"
        '
        'Server_Status_Button
        '
        Me.Server_Status_Button.Enabled = False
        Me.Server_Status_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Server_Status_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Server_Status_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Button.ForeColor = System.Drawing.Color.White
        Me.Server_Status_Button.Location = New System.Drawing.Point(243, 12)
        Me.Server_Status_Button.Name = "Server_Status_Button"
        Me.Server_Status_Button.Size = New System.Drawing.Size(150, 50)
        Me.Server_Status_Button.TabIndex = 12
        Me.Server_Status_Button.Text = "Check"
        Me.Server_Status_Button.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkGray
        Me.Label22.Location = New System.Drawing.Point(24, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(188, 20)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Check game server status"
        '
        'Local_IP_Label
        '
        Me.Local_IP_Label.AutoSize = True
        Me.Local_IP_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Local_IP_Label.ForeColor = System.Drawing.Color.DarkGray
        Me.Local_IP_Label.Location = New System.Drawing.Point(465, 147)
        Me.Local_IP_Label.Name = "Local_IP_Label"
        Me.Local_IP_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Local_IP_Label.Size = New System.Drawing.Size(68, 21)
        Me.Local_IP_Label.TabIndex = 28
        Me.Local_IP_Label.Text = "Your IP:"
        '
        'Server_Status_Label
        '
        Me.Server_Status_Label.AutoSize = True
        Me.Server_Status_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Label.ForeColor = System.Drawing.Color.DarkGray
        Me.Server_Status_Label.Location = New System.Drawing.Point(399, 5)
        Me.Server_Status_Label.Name = "Server_Status_Label"
        Me.Server_Status_Label.Size = New System.Drawing.Size(105, 20)
        Me.Server_Status_Label.TabIndex = 16
        Me.Server_Status_Label.Text = "Online status:"
        '
        'Server_Status_Ping_Label
        '
        Me.Server_Status_Ping_Label.AutoSize = True
        Me.Server_Status_Ping_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Ping_Label.ForeColor = System.Drawing.Color.DarkGray
        Me.Server_Status_Ping_Label.Location = New System.Drawing.Point(399, 46)
        Me.Server_Status_Ping_Label.Name = "Server_Status_Ping_Label"
        Me.Server_Status_Ping_Label.Size = New System.Drawing.Size(44, 20)
        Me.Server_Status_Ping_Label.TabIndex = 27
        Me.Server_Status_Ping_Label.Text = "Ping:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkGray
        Me.Label26.Location = New System.Drawing.Point(23, 91)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(213, 20)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Get game server connections"
        '
        'Server_Status_IP_TextBox
        '
        Me.Server_Status_IP_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Server_Status_IP_TextBox.Enabled = False
        Me.Server_Status_IP_TextBox.ForeColor = System.Drawing.Color.White
        Me.Server_Status_IP_TextBox.Location = New System.Drawing.Point(27, 31)
        Me.Server_Status_IP_TextBox.Name = "Server_Status_IP_TextBox"
        Me.Server_Status_IP_TextBox.Size = New System.Drawing.Size(209, 22)
        Me.Server_Status_IP_TextBox.TabIndex = 19
        Me.Server_Status_IP_TextBox.Text = "Enter Server IP"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkGray
        Me.Label25.Location = New System.Drawing.Point(25, 152)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(438, 15)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "You can use the IPs below in the Server Status box above to check the connection."
        '
        'Server_Status_Quality_Button
        '
        Me.Server_Status_Quality_Button.Enabled = False
        Me.Server_Status_Quality_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Server_Status_Quality_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Server_Status_Quality_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Quality_Button.ForeColor = System.Drawing.Color.White
        Me.Server_Status_Quality_Button.Location = New System.Drawing.Point(243, 95)
        Me.Server_Status_Quality_Button.Name = "Server_Status_Quality_Button"
        Me.Server_Status_Quality_Button.Size = New System.Drawing.Size(150, 50)
        Me.Server_Status_Quality_Button.TabIndex = 21
        Me.Server_Status_Quality_Button.Text = "Submit"
        Me.Server_Status_Quality_Button.UseVisualStyleBackColor = True
        '
        'Server_Status_Quality_TextBox1
        '
        Me.Server_Status_Quality_TextBox1.Enabled = False
        Me.Server_Status_Quality_TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Quality_TextBox1.ForeColor = System.Drawing.Color.White
        Me.Server_Status_Quality_TextBox1.Location = New System.Drawing.Point(24, 178)
        Me.Server_Status_Quality_TextBox1.Multiline = True
        Me.Server_Status_Quality_TextBox1.Name = "Server_Status_Quality_TextBox1"
        Me.Server_Status_Quality_TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Server_Status_Quality_TextBox1.Size = New System.Drawing.Size(675, 155)
        Me.Server_Status_Quality_TextBox1.TabIndex = 24
        '
        'Server_Status_Quality_TextBox
        '
        Me.Server_Status_Quality_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Server_Status_Quality_TextBox.Enabled = False
        Me.Server_Status_Quality_TextBox.ForeColor = System.Drawing.Color.White
        Me.Server_Status_Quality_TextBox.Location = New System.Drawing.Point(27, 114)
        Me.Server_Status_Quality_TextBox.Name = "Server_Status_Quality_TextBox"
        Me.Server_Status_Quality_TextBox.Size = New System.Drawing.Size(209, 22)
        Me.Server_Status_Quality_TextBox.TabIndex = 22
        Me.Server_Status_Quality_TextBox.Text = "Enter Process ID"
        '
        'Server_Status_Quality_Label
        '
        Me.Server_Status_Quality_Label.AutoSize = True
        Me.Server_Status_Quality_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Server_Status_Quality_Label.ForeColor = System.Drawing.Color.DarkGray
        Me.Server_Status_Quality_Label.Location = New System.Drawing.Point(399, 26)
        Me.Server_Status_Quality_Label.Name = "Server_Status_Quality_Label"
        Me.Server_Status_Quality_Label.Size = New System.Drawing.Size(141, 20)
        Me.Server_Status_Quality_Label.TabIndex = 23
        Me.Server_Status_Quality_Label.Text = "Server Connection:"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage34.Controls.Add(Me.Label147)
        Me.TabPage34.Controls.Add(Me.Ping_Tool_Start_Button)
        Me.TabPage34.Controls.Add(Me.Ping_Tool_CheckedListBox)
        Me.TabPage34.Controls.Add(Me.Ping_Tool_DataGridView)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Size = New System.Drawing.Size(741, 367)
        Me.TabPage34.TabIndex = 2
        Me.TabPage34.Text = "Ping Tool"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(10, 5)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(537, 13)
        Me.Label147.TabIndex = 38
        Me.Label147.Text = "A network latency tester that measures real connection speed and stability to vari" &
    "ous servers using TCP."
        '
        'Ping_Tool_Start_Button
        '
        Me.Ping_Tool_Start_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Ping_Tool_Start_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ping_Tool_Start_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Tool_Start_Button.ForeColor = System.Drawing.Color.White
        Me.Ping_Tool_Start_Button.Location = New System.Drawing.Point(581, 301)
        Me.Ping_Tool_Start_Button.Name = "Ping_Tool_Start_Button"
        Me.Ping_Tool_Start_Button.Size = New System.Drawing.Size(153, 36)
        Me.Ping_Tool_Start_Button.TabIndex = 37
        Me.Ping_Tool_Start_Button.Text = "Run Test"
        Me.Ping_Tool_Start_Button.UseVisualStyleBackColor = True
        '
        'Ping_Tool_CheckedListBox
        '
        Me.Ping_Tool_CheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ping_Tool_CheckedListBox.CheckOnClick = True
        Me.Ping_Tool_CheckedListBox.FormattingEnabled = True
        Me.Ping_Tool_CheckedListBox.Items.AddRange(New Object() {"Google DNS (Test)", "Cloudflare (DNS)", "OpenDNS (Cisco)", "Quad9 (DNS)"})
        Me.Ping_Tool_CheckedListBox.Location = New System.Drawing.Point(581, 24)
        Me.Ping_Tool_CheckedListBox.Name = "Ping_Tool_CheckedListBox"
        Me.Ping_Tool_CheckedListBox.Size = New System.Drawing.Size(153, 274)
        Me.Ping_Tool_CheckedListBox.TabIndex = 1
        '
        'Ping_Tool_DataGridView
        '
        Me.Ping_Tool_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ping_Tool_DataGridView.Location = New System.Drawing.Point(9, 24)
        Me.Ping_Tool_DataGridView.Name = "Ping_Tool_DataGridView"
        Me.Ping_Tool_DataGridView.Size = New System.Drawing.Size(566, 313)
        Me.Ping_Tool_DataGridView.TabIndex = 0
        '
        'Internet_Connection_Label
        '
        Me.Internet_Connection_Label.AutoSize = True
        Me.Internet_Connection_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Internet_Connection_Label.ForeColor = System.Drawing.Color.White
        Me.Internet_Connection_Label.Location = New System.Drawing.Point(498, 10)
        Me.Internet_Connection_Label.Name = "Internet_Connection_Label"
        Me.Internet_Connection_Label.Size = New System.Drawing.Size(94, 17)
        Me.Internet_Connection_Label.TabIndex = 15
        Me.Internet_Connection_Label.Text = "Online status:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label40.Location = New System.Drawing.Point(257, 13)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "(Pro)"
        '
        'TabPage5
        '
        Me.TabPage5.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.TabPage5.BackColor = System.Drawing.Color.DimGray
        Me.TabPage5.Controls.Add(Me.Label110)
        Me.TabPage5.Controls.Add(Me.Launch_Tab_TabControl_Game_Launching2_Label)
        Me.TabPage5.Controls.Add(Me.Panel2)
        Me.TabPage5.Controls.Add(Me.Launch_Tab_TabControl_Windows_Launching_Label)
        Me.TabPage5.Controls.Add(Me.Launch_Tab_TabControl_Force_Game_Priority_Label)
        Me.TabPage5.Controls.Add(Me.Launch_Tab_TabControl_Game_Launching_Label)
        Me.TabPage5.Controls.Add(Me.Launch_Tab_TabControl_Panel)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label62)
        Me.TabPage5.Location = New System.Drawing.Point(4, 36)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(763, 420)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Launch"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(537, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(230, 17)
        Me.Label110.TabIndex = 61
        Me.Label110.Text = "Windows Context Menu Add Games"
        Me.Label110.Visible = False
        '
        'Launch_Tab_TabControl_Game_Launching2_Label
        '
        Me.Launch_Tab_TabControl_Game_Launching2_Label.AutoSize = True
        Me.Launch_Tab_TabControl_Game_Launching2_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Tab_TabControl_Game_Launching2_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Tab_TabControl_Game_Launching2_Label.Location = New System.Drawing.Point(159, 10)
        Me.Launch_Tab_TabControl_Game_Launching2_Label.Name = "Launch_Tab_TabControl_Game_Launching2_Label"
        Me.Launch_Tab_TabControl_Game_Launching2_Label.Size = New System.Drawing.Size(114, 17)
        Me.Launch_Tab_TabControl_Game_Launching2_Label.TabIndex = 59
        Me.Launch_Tab_TabControl_Game_Launching2_Label.Text = "Game Launcher 2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(13, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(775, 5)
        Me.Panel2.TabIndex = 55
        '
        'Launch_Tab_TabControl_Windows_Launching_Label
        '
        Me.Launch_Tab_TabControl_Windows_Launching_Label.AutoSize = True
        Me.Launch_Tab_TabControl_Windows_Launching_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Tab_TabControl_Windows_Launching_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Tab_TabControl_Windows_Launching_Label.Location = New System.Drawing.Point(285, 10)
        Me.Launch_Tab_TabControl_Windows_Launching_Label.Name = "Launch_Tab_TabControl_Windows_Launching_Label"
        Me.Launch_Tab_TabControl_Windows_Launching_Label.Size = New System.Drawing.Size(133, 17)
        Me.Launch_Tab_TabControl_Windows_Launching_Label.TabIndex = 54
        Me.Launch_Tab_TabControl_Windows_Launching_Label.Text = "Windows Launching"
        '
        'Launch_Tab_TabControl_Force_Game_Priority_Label
        '
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.AutoSize = True
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.Location = New System.Drawing.Point(460, 10)
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.Name = "Launch_Tab_TabControl_Force_Game_Priority_Label"
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.Size = New System.Drawing.Size(164, 17)
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.TabIndex = 53
        Me.Launch_Tab_TabControl_Force_Game_Priority_Label.Text = "Force Game High Priority"
        '
        'Launch_Tab_TabControl_Game_Launching_Label
        '
        Me.Launch_Tab_TabControl_Game_Launching_Label.AutoSize = True
        Me.Launch_Tab_TabControl_Game_Launching_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Tab_TabControl_Game_Launching_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Tab_TabControl_Game_Launching_Label.Location = New System.Drawing.Point(40, 10)
        Me.Launch_Tab_TabControl_Game_Launching_Label.Name = "Launch_Tab_TabControl_Game_Launching_Label"
        Me.Launch_Tab_TabControl_Game_Launching_Label.Size = New System.Drawing.Size(111, 17)
        Me.Launch_Tab_TabControl_Game_Launching_Label.TabIndex = 52
        Me.Launch_Tab_TabControl_Game_Launching_Label.Text = "Game Launching"
        '
        'Launch_Tab_TabControl_Panel
        '
        Me.Launch_Tab_TabControl_Panel.Controls.Add(Me.Launch_Tab_TabControl)
        Me.Launch_Tab_TabControl_Panel.Location = New System.Drawing.Point(38, 39)
        Me.Launch_Tab_TabControl_Panel.Name = "Launch_Tab_TabControl_Panel"
        Me.Launch_Tab_TabControl_Panel.Size = New System.Drawing.Size(720, 444)
        Me.Launch_Tab_TabControl_Panel.TabIndex = 51
        '
        'Launch_Tab_TabControl
        '
        Me.Launch_Tab_TabControl.Controls.Add(Me.TabPage16)
        Me.Launch_Tab_TabControl.Controls.Add(Me.TabPage18)
        Me.Launch_Tab_TabControl.Controls.Add(Me.TabPage17)
        Me.Launch_Tab_TabControl.Controls.Add(Me.TabPage21)
        Me.Launch_Tab_TabControl.Location = New System.Drawing.Point(-11, -9)
        Me.Launch_Tab_TabControl.Name = "Launch_Tab_TabControl"
        Me.Launch_Tab_TabControl.SelectedIndex = 0
        Me.Launch_Tab_TabControl.Size = New System.Drawing.Size(740, 461)
        Me.Launch_Tab_TabControl.TabIndex = 0
        '
        'TabPage16
        '
        Me.TabPage16.AutoScrollMargin = New System.Drawing.Size(0, 150)
        Me.TabPage16.BackColor = System.Drawing.Color.DimGray
        Me.TabPage16.Controls.Add(Me.Launch_Tab_Game_Launch_Optimise_CheckBox)
        Me.TabPage16.Controls.Add(Me.Settings_Saved_Label2)
        Me.TabPage16.Controls.Add(Me.Label58)
        Me.TabPage16.Controls.Add(Me.Launch_Priority_TrackBar)
        Me.TabPage16.Controls.Add(Me.Launch_Game_Selected_Label)
        Me.TabPage16.Controls.Add(Me.Launch_TextBox1)
        Me.TabPage16.Controls.Add(Me.Label55)
        Me.TabPage16.Controls.Add(Me.Launch_Add_Game_Button)
        Me.TabPage16.Controls.Add(Me.Launch_Start_Game_Windows_CheckBox)
        Me.TabPage16.Controls.Add(Me.Launch_Save_Purchase_Pro_Label)
        Me.TabPage16.Controls.Add(Me.Label30)
        Me.TabPage16.Controls.Add(Me.Launch_Remove_Game_Button)
        Me.TabPage16.Controls.Add(Me.Label31)
        Me.TabPage16.Controls.Add(Me.Launch_Priority_Label)
        Me.TabPage16.Controls.Add(Me.Label32)
        Me.TabPage16.Controls.Add(Me.Launch_Games_ListBox)
        Me.TabPage16.Controls.Add(Me.Launch_Save_Priority_Setting_Button)
        Me.TabPage16.Controls.Add(Me.Launch_Browse_Button1)
        Me.TabPage16.Controls.Add(Me.Launch_Game_Button)
        Me.TabPage16.Controls.Add(Me.Launch_Help_Label)
        Me.TabPage16.Controls.Add(Me.Label33)
        Me.TabPage16.Controls.Add(Me.Label39)
        Me.TabPage16.Controls.Add(Me.Label34)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(732, 435)
        Me.TabPage16.TabIndex = 0
        Me.TabPage16.Text = "Game Launching"
        '
        'Launch_Tab_Game_Launch_Optimise_CheckBox
        '
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.AutoSize = True
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.Location = New System.Drawing.Point(382, 127)
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.Name = "Launch_Tab_Game_Launch_Optimise_CheckBox"
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.Size = New System.Drawing.Size(195, 17)
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.TabIndex = 63
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.Text = "Optimise before launching game"
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.UseVisualStyleBackColor = True
        Me.Launch_Tab_Game_Launch_Optimise_CheckBox.Visible = False
        '
        'Settings_Saved_Label2
        '
        Me.Settings_Saved_Label2.AutoSize = True
        Me.Settings_Saved_Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Saved_Label2.ForeColor = System.Drawing.Color.White
        Me.Settings_Saved_Label2.Location = New System.Drawing.Point(462, 315)
        Me.Settings_Saved_Label2.Name = "Settings_Saved_Label2"
        Me.Settings_Saved_Label2.Size = New System.Drawing.Size(83, 15)
        Me.Settings_Saved_Label2.TabIndex = 62
        Me.Settings_Saved_Label2.Text = "Settings Saved"
        Me.Settings_Saved_Label2.Visible = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(377, 218)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(85, 13)
        Me.Label58.TabIndex = 60
        Me.Label58.Text = "Game Selected:"
        '
        'Launch_Priority_TrackBar
        '
        Me.Launch_Priority_TrackBar.AutoSize = False
        Me.Launch_Priority_TrackBar.BackColor = System.Drawing.Color.DimGray
        Me.Launch_Priority_TrackBar.Location = New System.Drawing.Point(380, 85)
        Me.Launch_Priority_TrackBar.Maximum = 2
        Me.Launch_Priority_TrackBar.Name = "Launch_Priority_TrackBar"
        Me.Launch_Priority_TrackBar.Size = New System.Drawing.Size(307, 30)
        Me.Launch_Priority_TrackBar.TabIndex = 0
        '
        'Launch_Game_Selected_Label
        '
        Me.Launch_Game_Selected_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Game_Selected_Label.Location = New System.Drawing.Point(468, 218)
        Me.Launch_Game_Selected_Label.Name = "Launch_Game_Selected_Label"
        Me.Launch_Game_Selected_Label.Size = New System.Drawing.Size(247, 80)
        Me.Launch_Game_Selected_Label.TabIndex = 53
        '
        'Launch_TextBox1
        '
        Me.Launch_TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Launch_TextBox1.ForeColor = System.Drawing.Color.White
        Me.Launch_TextBox1.Location = New System.Drawing.Point(20, 25)
        Me.Launch_TextBox1.Name = "Launch_TextBox1"
        Me.Launch_TextBox1.Size = New System.Drawing.Size(506, 22)
        Me.Launch_TextBox1.TabIndex = 2
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label55.Location = New System.Drawing.Point(374, 181)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(26, 13)
        Me.Label55.TabIndex = 50
        Me.Label55.Text = "Pro"
        '
        'Launch_Add_Game_Button
        '
        Me.Launch_Add_Game_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Add_Game_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Add_Game_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Add_Game_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Add_Game_Button.Location = New System.Drawing.Point(625, 22)
        Me.Launch_Add_Game_Button.Name = "Launch_Add_Game_Button"
        Me.Launch_Add_Game_Button.Size = New System.Drawing.Size(85, 28)
        Me.Launch_Add_Game_Button.TabIndex = 3
        Me.Launch_Add_Game_Button.Text = "Add Game"
        Me.Launch_Add_Game_Button.UseVisualStyleBackColor = True
        '
        'Launch_Start_Game_Windows_CheckBox
        '
        Me.Launch_Start_Game_Windows_CheckBox.ForeColor = System.Drawing.Color.DarkGray
        Me.Launch_Start_Game_Windows_CheckBox.Location = New System.Drawing.Point(382, 184)
        Me.Launch_Start_Game_Windows_CheckBox.Name = "Launch_Start_Game_Windows_CheckBox"
        Me.Launch_Start_Game_Windows_CheckBox.Size = New System.Drawing.Size(335, 31)
        Me.Launch_Start_Game_Windows_CheckBox.TabIndex = 49
        Me.Launch_Start_Game_Windows_CheckBox.Text = "Start game on Windows startup. (Select a game from the list and also set EGU to st" &
    "artup with Windows in the settings)"
        Me.Launch_Start_Game_Windows_CheckBox.UseVisualStyleBackColor = True
        '
        'Launch_Save_Purchase_Pro_Label
        '
        Me.Launch_Save_Purchase_Pro_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Save_Purchase_Pro_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Save_Purchase_Pro_Label.Location = New System.Drawing.Point(391, 299)
        Me.Launch_Save_Purchase_Pro_Label.Name = "Launch_Save_Purchase_Pro_Label"
        Me.Launch_Save_Purchase_Pro_Label.Size = New System.Drawing.Size(163, 31)
        Me.Launch_Save_Purchase_Pro_Label.TabIndex = 45
        Me.Launch_Save_Purchase_Pro_Label.Text = "Not Saved! Purchase Pro to add more than 3 games."
        Me.Launch_Save_Purchase_Pro_Label.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(379, 115)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "Normal"
        '
        'Launch_Remove_Game_Button
        '
        Me.Launch_Remove_Game_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Launch_Remove_Game_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Launch_Remove_Game_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Remove_Game_Button.ForeColor = System.Drawing.Color.White
        Me.Launch_Remove_Game_Button.Location = New System.Drawing.Point(549, 150)
        Me.Launch_Remove_Game_Button.Name = "Launch_Remove_Game_Button"
        Me.Launch_Remove_Game_Button.Size = New System.Drawing.Size(161, 28)
        Me.Launch_Remove_Game_Button.TabIndex = 38
        Me.Launch_Remove_Game_Button.Text = "Remove Game"
        Me.Launch_Remove_Game_Button.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(507, 114)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Above Normal"
        '
        'Launch_Priority_Label
        '
        Me.Launch_Priority_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Launch_Priority_Label.ForeColor = System.Drawing.Color.White
        Me.Launch_Priority_Label.Location = New System.Drawing.Point(169, 383)
    End Sub

End Class
