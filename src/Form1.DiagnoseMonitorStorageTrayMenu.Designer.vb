Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SaveDataBackup_Save_Selection_Button.Text = "Save Selection"
        Me.SaveDataBackup_Save_Selection_Button.UseVisualStyleBackColor = True
        '
        'SaveDataBackup_Enable_Auto_Backups_CheckBox
        '
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.AutoSize = True
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.Enabled = False
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.ForeColor = System.Drawing.Color.White
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.Location = New System.Drawing.Point(149, 79)
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.Name = "SaveDataBackup_Enable_Auto_Backups_CheckBox"
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.Size = New System.Drawing.Size(230, 17)
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.TabIndex = 75
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.Text = "Run automatic backup when EGU starts"
        Me.SaveDataBackup_Enable_Auto_Backups_CheckBox.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(42, 14)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(705, 32)
        Me.Label122.TabIndex = 74
        Me.Label122.Text = resources.GetString("Label122.Text")
        '
        'SaveDataBackup_Backup_Path_Browse_Button_Label
        '
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.ForeColor = System.Drawing.Color.Yellow
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.Location = New System.Drawing.Point(598, 52)
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.Name = "SaveDataBackup_Backup_Path_Browse_Button_Label"
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.Size = New System.Drawing.Size(24, 20)
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.TabIndex = 73
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.Text = "📁"
        Me.SaveDataBackup_Backup_Path_Browse_Button_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(68, 52)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(76, 15)
        Me.Label121.TabIndex = 72
        Me.Label121.Text = "Backup Path:"
        '
        'SaveDataBackup_Backup_Path_TextBox
        '
        Me.SaveDataBackup_Backup_Path_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveDataBackup_Backup_Path_TextBox.ForeColor = System.Drawing.Color.White
        Me.SaveDataBackup_Backup_Path_TextBox.Location = New System.Drawing.Point(149, 51)
        Me.SaveDataBackup_Backup_Path_TextBox.Name = "SaveDataBackup_Backup_Path_TextBox"
        Me.SaveDataBackup_Backup_Path_TextBox.Size = New System.Drawing.Size(475, 22)
        Me.SaveDataBackup_Backup_Path_TextBox.TabIndex = 71
        '
        'SaveDataBackup_Backup_Path_Backup_Button
        '
        Me.SaveDataBackup_Backup_Path_Backup_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.SaveDataBackup_Backup_Path_Backup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveDataBackup_Backup_Path_Backup_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveDataBackup_Backup_Path_Backup_Button.ForeColor = System.Drawing.Color.White
        Me.SaveDataBackup_Backup_Path_Backup_Button.Location = New System.Drawing.Point(630, 51)
        Me.SaveDataBackup_Backup_Path_Backup_Button.Name = "SaveDataBackup_Backup_Path_Backup_Button"
        Me.SaveDataBackup_Backup_Path_Backup_Button.Size = New System.Drawing.Size(85, 22)
        Me.SaveDataBackup_Backup_Path_Backup_Button.TabIndex = 36
        Me.SaveDataBackup_Backup_Path_Backup_Button.Text = "Backup"
        Me.SaveDataBackup_Backup_Path_Backup_Button.UseVisualStyleBackColor = True
        '
        'SaveDataBackup_Games_Backup_CheckedListBox
        '
        Me.SaveDataBackup_Games_Backup_CheckedListBox.CheckOnClick = True
        Me.SaveDataBackup_Games_Backup_CheckedListBox.ForeColor = System.Drawing.Color.White
        Me.SaveDataBackup_Games_Backup_CheckedListBox.FormattingEnabled = True
        Me.SaveDataBackup_Games_Backup_CheckedListBox.Location = New System.Drawing.Point(42, 102)
        Me.SaveDataBackup_Games_Backup_CheckedListBox.Name = "SaveDataBackup_Games_Backup_CheckedListBox"
        Me.SaveDataBackup_Games_Backup_CheckedListBox.Size = New System.Drawing.Size(705, 276)
        Me.SaveDataBackup_Games_Backup_CheckedListBox.Sorted = True
        Me.SaveDataBackup_Games_Backup_CheckedListBox.TabIndex = 35
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button)
        Me.TabPage31.Controls.Add(Me.Label120)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_WER_Check_Button)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_Error_Check_Button)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_LabelSummary)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_RichTextBox)
        Me.TabPage31.Controls.Add(Me.Tab_Control_Diagnose_Tab_DataGridView)
        Me.TabPage31.Location = New System.Drawing.Point(4, 36)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Size = New System.Drawing.Size(763, 420)
        Me.TabPage31.TabIndex = 10
        Me.TabPage31.Text = "Diagnose"
        '
        'Tab_Control_Diagnose_Tab_DataGridView_ProgressBar
        '
        Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Location = New System.Drawing.Point(459, 227)
        Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Name = "Tab_Control_Diagnose_Tab_DataGridView_ProgressBar"
        Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.Size = New System.Drawing.Size(299, 23)
        Me.Tab_Control_Diagnose_Tab_DataGridView_ProgressBar.TabIndex = 40
        '
        'Tab_Control_Diagnose_Resource_Monitor_Check_Button
        '
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.Location = New System.Drawing.Point(601, 6)
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.Name = "Tab_Control_Diagnose_Resource_Monitor_Check_Button"
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.Size = New System.Drawing.Size(157, 28)
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.TabIndex = 39
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.Text = "Resource Monitor Logs"
        Me.Tab_Control_Diagnose_Resource_Monitor_Check_Button.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(282, 16)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(34, 13)
        Me.Label120.TabIndex = 38
        Me.Label120.Text = "Days:"
        '
        'Tab_Control_Diagnose_Tab_CheNumericUpDownDays
        '
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Location = New System.Drawing.Point(317, 12)
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Name = "Tab_Control_Diagnose_Tab_CheNumericUpDownDays"
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Size = New System.Drawing.Size(60, 22)
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.TabIndex = 37
        Me.Tab_Control_Diagnose_Tab_CheNumericUpDownDays.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Tab_Control_Diagnose_Tab_CheckBoxWarnings
        '
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.AutoSize = True
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.Location = New System.Drawing.Point(177, 15)
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.Name = "Tab_Control_Diagnose_Tab_CheckBoxWarnings"
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.Size = New System.Drawing.Size(106, 17)
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.TabIndex = 36
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.Text = "Show warnings"
        Me.Tab_Control_Diagnose_Tab_CheckBoxWarnings.UseVisualStyleBackColor = True
        '
        'Tab_Control_Diagnose_Tab_WER_Check_Button
        '
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.Location = New System.Drawing.Point(484, 6)
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.Name = "Tab_Control_Diagnose_Tab_WER_Check_Button"
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.Size = New System.Drawing.Size(111, 28)
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.TabIndex = 35
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.Text = "Check Error Logs"
        Me.Tab_Control_Diagnose_Tab_WER_Check_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Diagnose_Tab_Error_Check_Button
        '
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.Location = New System.Drawing.Point(381, 6)
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.Name = "Tab_Control_Diagnose_Tab_Error_Check_Button"
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.Size = New System.Drawing.Size(98, 28)
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.TabIndex = 34
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.Text = "Check Errors"
        Me.Tab_Control_Diagnose_Tab_Error_Check_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Diagnose_Tab_LabelSummary
        '
        Me.Tab_Control_Diagnose_Tab_LabelSummary.AutoSize = True
        Me.Tab_Control_Diagnose_Tab_LabelSummary.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_LabelSummary.Location = New System.Drawing.Point(34, 14)
        Me.Tab_Control_Diagnose_Tab_LabelSummary.Name = "Tab_Control_Diagnose_Tab_LabelSummary"
        Me.Tab_Control_Diagnose_Tab_LabelSummary.Size = New System.Drawing.Size(53, 13)
        Me.Tab_Control_Diagnose_Tab_LabelSummary.TabIndex = 2
        Me.Tab_Control_Diagnose_Tab_LabelSummary.Text = "Summary"
        '
        'Tab_Control_Diagnose_Tab_RichTextBox
        '
        Me.Tab_Control_Diagnose_Tab_RichTextBox.Location = New System.Drawing.Point(32, 255)
        Me.Tab_Control_Diagnose_Tab_RichTextBox.Name = "Tab_Control_Diagnose_Tab_RichTextBox"
        Me.Tab_Control_Diagnose_Tab_RichTextBox.Size = New System.Drawing.Size(726, 162)
        Me.Tab_Control_Diagnose_Tab_RichTextBox.TabIndex = 1
        Me.Tab_Control_Diagnose_Tab_RichTextBox.Text = ""
        '
        'Tab_Control_Diagnose_Tab_DataGridView
        '
        Me.Tab_Control_Diagnose_Tab_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Tab_Control_Diagnose_Tab_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tab_Control_Diagnose_Tab_DataGridView.Location = New System.Drawing.Point(32, 37)
        Me.Tab_Control_Diagnose_Tab_DataGridView.Name = "Tab_Control_Diagnose_Tab_DataGridView"
        Me.Tab_Control_Diagnose_Tab_DataGridView.Size = New System.Drawing.Size(726, 212)
        Me.Tab_Control_Diagnose_Tab_DataGridView.TabIndex = 0
        '
        'TabPage32
        '
        Me.TabPage32.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage32.Controls.Add(Me.Label145)
        Me.TabPage32.Controls.Add(Me.Label139)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_TextBoxPriceAlertName)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_TextBoxTargetPrice)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_TextBoxAppId)
        Me.TabPage32.Controls.Add(Me.Tab_Control_Monitor_Tab_DataGridView)
        Me.TabPage32.Location = New System.Drawing.Point(4, 36)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(763, 420)
        Me.TabPage32.TabIndex = 11
        Me.TabPage32.Text = "Monitor"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(32, 24)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(261, 15)
        Me.Label145.TabIndex = 58
        Me.Label145.Text = "Tip: The AppID is in the game’s Steam store URL."
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(32, 5)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(529, 17)
        Me.Label139.TabIndex = 57
        Me.Label139.Text = "Add Steam games to watch for price alerts when they drop below your chosen price."
        '
        'Tab_Control_Monitor_Tab_DataGridView_Remove_Button
        '
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Location = New System.Drawing.Point(32, 360)
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Name = "Tab_Control_Monitor_Tab_DataGridView_Remove_Button"
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Size = New System.Drawing.Size(139, 28)
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.TabIndex = 36
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.Text = "Remove Selected Game"
        Me.Tab_Control_Monitor_Tab_DataGridView_Remove_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Monitor_Tab_DataGridView_Add_Button
        '
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.Location = New System.Drawing.Point(660, 42)
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.Name = "Tab_Control_Monitor_Tab_DataGridView_Add_Button"
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.Size = New System.Drawing.Size(98, 24)
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.TabIndex = 35
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.Text = "Add Game"
        Me.Tab_Control_Monitor_Tab_DataGridView_Add_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Monitor_TextBoxPriceAlertName
        '
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.Location = New System.Drawing.Point(374, 43)
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.Name = "Tab_Control_Monitor_TextBoxPriceAlertName"
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.Size = New System.Drawing.Size(173, 22)
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.TabIndex = 6
        Me.Tab_Control_Monitor_TextBoxPriceAlertName.Text = "Price Alert Name"
        '
        'Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox
        '
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.AutoSize = True
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Location = New System.Drawing.Point(35, 47)
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Name = "Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox"
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Size = New System.Drawing.Size(132, 17)
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.TabIndex = 5
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.Text = "Realtime Monitoring"
        Me.Tab_Control_Monitor_Tab_Enable_Price_Monitor_CheckBox.UseVisualStyleBackColor = True
        '
        'Tab_Control_Monitor_TextBoxTargetPrice
        '
        Me.Tab_Control_Monitor_TextBoxTargetPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tab_Control_Monitor_TextBoxTargetPrice.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_TextBoxTargetPrice.Location = New System.Drawing.Point(553, 43)
        Me.Tab_Control_Monitor_TextBoxTargetPrice.Name = "Tab_Control_Monitor_TextBoxTargetPrice"
        Me.Tab_Control_Monitor_TextBoxTargetPrice.Size = New System.Drawing.Size(101, 22)
        Me.Tab_Control_Monitor_TextBoxTargetPrice.TabIndex = 4
        Me.Tab_Control_Monitor_TextBoxTargetPrice.Text = "PRICE"
        '
        'Tab_Control_Monitor_TextBoxAppId
        '
        Me.Tab_Control_Monitor_TextBoxAppId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tab_Control_Monitor_TextBoxAppId.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_TextBoxAppId.Location = New System.Drawing.Point(218, 43)
        Me.Tab_Control_Monitor_TextBoxAppId.Name = "Tab_Control_Monitor_TextBoxAppId"
        Me.Tab_Control_Monitor_TextBoxAppId.Size = New System.Drawing.Size(150, 22)
        Me.Tab_Control_Monitor_TextBoxAppId.TabIndex = 2
        Me.Tab_Control_Monitor_TextBoxAppId.Text = "APPID"
        '
        'Tab_Control_Monitor_Tab_DataGridView
        '
        Me.Tab_Control_Monitor_Tab_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Tab_Control_Monitor_Tab_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tab_Control_Monitor_Tab_DataGridView.Location = New System.Drawing.Point(32, 72)
        Me.Tab_Control_Monitor_Tab_DataGridView.Name = "Tab_Control_Monitor_Tab_DataGridView"
        Me.Tab_Control_Monitor_Tab_DataGridView.Size = New System.Drawing.Size(726, 283)
        Me.Tab_Control_Monitor_Tab_DataGridView.TabIndex = 1
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage35.Controls.Add(Me.Label148)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_Cancel_Button)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_ProgressBar)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_Status_Label)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_Analyze_Button)
        Me.TabPage35.Controls.Add(Me.Tab_Control_Storage_Tab_DataGridView)
        Me.TabPage35.Location = New System.Drawing.Point(4, 36)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Size = New System.Drawing.Size(763, 420)
        Me.TabPage35.TabIndex = 12
        Me.TabPage35.Text = "Storage"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(32, 6)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(366, 13)
        Me.Label148.TabIndex = 8
        Me.Label148.Text = "Scan your Steam libraries to find large game folders and unused data."
        '
        'Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox
        '
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.AutoSize = True
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.Location = New System.Drawing.Point(511, 38)
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.Name = "Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox"
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.Size = New System.Drawing.Size(116, 17)
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.TabIndex = 7
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.Text = "Show folder path"
        Me.Tab_Control_Storage_Tab_Show_Folder_Path_CheckBox.UseVisualStyleBackColor = True
        '
        'Tab_Control_Storage_Tab_Cancel_Button
        '
        Me.Tab_Control_Storage_Tab_Cancel_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Storage_Tab_Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Storage_Tab_Cancel_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tab_Control_Storage_Tab_Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Storage_Tab_Cancel_Button.Location = New System.Drawing.Point(637, 3)
        Me.Tab_Control_Storage_Tab_Cancel_Button.Name = "Tab_Control_Storage_Tab_Cancel_Button"
        Me.Tab_Control_Storage_Tab_Cancel_Button.Size = New System.Drawing.Size(120, 33)
        Me.Tab_Control_Storage_Tab_Cancel_Button.TabIndex = 6
        Me.Tab_Control_Storage_Tab_Cancel_Button.Text = "Cancel"
        Me.Tab_Control_Storage_Tab_Cancel_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Storage_Tab_ProgressBar
        '
        Me.Tab_Control_Storage_Tab_ProgressBar.Location = New System.Drawing.Point(32, 22)
        Me.Tab_Control_Storage_Tab_ProgressBar.Name = "Tab_Control_Storage_Tab_ProgressBar"
        Me.Tab_Control_Storage_Tab_ProgressBar.Size = New System.Drawing.Size(473, 14)
        Me.Tab_Control_Storage_Tab_ProgressBar.TabIndex = 5
        '
        'Tab_Control_Storage_Tab_Status_Label
        '
        Me.Tab_Control_Storage_Tab_Status_Label.AutoSize = True
        Me.Tab_Control_Storage_Tab_Status_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Storage_Tab_Status_Label.Location = New System.Drawing.Point(32, 39)
        Me.Tab_Control_Storage_Tab_Status_Label.Name = "Tab_Control_Storage_Tab_Status_Label"
        Me.Tab_Control_Storage_Tab_Status_Label.Size = New System.Drawing.Size(39, 13)
        Me.Tab_Control_Storage_Tab_Status_Label.TabIndex = 4
        Me.Tab_Control_Storage_Tab_Status_Label.Text = "Status"
        '
        'Tab_Control_Storage_Tab_Analyze_Button
        '
        Me.Tab_Control_Storage_Tab_Analyze_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Storage_Tab_Analyze_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Storage_Tab_Analyze_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tab_Control_Storage_Tab_Analyze_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Storage_Tab_Analyze_Button.Location = New System.Drawing.Point(511, 3)
        Me.Tab_Control_Storage_Tab_Analyze_Button.Name = "Tab_Control_Storage_Tab_Analyze_Button"
        Me.Tab_Control_Storage_Tab_Analyze_Button.Size = New System.Drawing.Size(120, 33)
        Me.Tab_Control_Storage_Tab_Analyze_Button.TabIndex = 3
        Me.Tab_Control_Storage_Tab_Analyze_Button.Text = "Analyze"
        Me.Tab_Control_Storage_Tab_Analyze_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Storage_Tab_DataGridView
        '
        Me.Tab_Control_Storage_Tab_DataGridView.AllowUserToAddRows = False
        Me.Tab_Control_Storage_Tab_DataGridView.AllowUserToDeleteRows = False
        Me.Tab_Control_Storage_Tab_DataGridView.AllowUserToResizeColumns = False
        Me.Tab_Control_Storage_Tab_DataGridView.AllowUserToResizeRows = False
        Me.Tab_Control_Storage_Tab_DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.Tab_Control_Storage_Tab_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tab_Control_Storage_Tab_DataGridView.Location = New System.Drawing.Point(32, 59)
        Me.Tab_Control_Storage_Tab_DataGridView.Name = "Tab_Control_Storage_Tab_DataGridView"
        Me.Tab_Control_Storage_Tab_DataGridView.ReadOnly = True
        Me.Tab_Control_Storage_Tab_DataGridView.Size = New System.Drawing.Size(725, 320)
        Me.Tab_Control_Storage_Tab_DataGridView.TabIndex = 2
        '
        'TabPage37
        '
        Me.TabPage37.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage37.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel)
        Me.TabPage37.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel)
        Me.TabPage37.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_Top_Panel)
        Me.TabPage37.Location = New System.Drawing.Point(4, 36)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Size = New System.Drawing.Size(763, 420)
        Me.TabPage37.TabIndex = 13
        Me.TabPage37.Text = "Performance Advisor"
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_Panel
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Label158)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Location = New System.Drawing.Point(30, 80)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_Panel"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.Size = New System.Drawing.Size(728, 111)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Panel.TabIndex = 39
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(119, 10)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(125, 15)
        Me.Label158.TabIndex = 40
        Me.Label158.Text = "Gaming Health Score"
        Me.Label158.Visible = False
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_Label
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Location = New System.Drawing.Point(38, 40)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_Label"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Size = New System.Drawing.Size(39, 30)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.TabIndex = 0
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Text = "00"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Label.Visible = False
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox.Location = New System.Drawing.Point(7, 5)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox.Size = New System.Drawing.Size(100, 100)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox.TabIndex = 4
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox.TabStop = False
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Location = New System.Drawing.Point(120, 55)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Size = New System.Drawing.Size(208, 49)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.TabIndex = 3
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Text = "Your system is playable but some issues are holding back performance and stabilit" &
    "y."
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label.Visible = False
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.AutoSize = True
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Location = New System.Drawing.Point(118, 27)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Size = New System.Drawing.Size(100, 25)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.TabIndex = 2
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Text = "Unknown"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label.Visible = False
        '
        'Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label
        '
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.AutoSize = True
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Location = New System.Drawing.Point(474, 39)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Name = "Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Size = New System.Drawing.Size(57, 15)
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.TabIndex = 1
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Text = "Label158"
        Me.Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label.Visible = False
        '
        'Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel
        '
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.AutoScroll = True
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.AutoScrollMargin = New System.Drawing.Size(0, 50)
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Location = New System.Drawing.Point(30, 197)
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Name = "Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel"
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.Size = New System.Drawing.Size(728, 221)
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.TabIndex = 36
        Me.Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel.WrapContents = False
        '
        'Tab_Control_Performance_Advisor_Tab_Top_Panel
        '
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Controls.Add(Me.Label157)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Controls.Add(Me.Label41)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Controls.Add(Me.Tab_Control_Performance_Advisor_Status_Label)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Location = New System.Drawing.Point(0, 0)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Name = "Tab_Control_Performance_Advisor_Tab_Top_Panel"
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.Size = New System.Drawing.Size(763, 74)
        Me.Tab_Control_Performance_Advisor_Tab_Top_Panel.TabIndex = 38
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(30, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(170, 21)
        Me.Label157.TabIndex = 39
        Me.Label157.Text = "Performance Advisor"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(32, 35)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(361, 34)
        Me.Label41.TabIndex = 38
        Me.Label41.Text = "We'll check your system for common issues that could affect your gaming performanc" &
    "e."
        '
        'Tab_Control_Performance_Advisor_Tab_Run_Scan_Button
        '
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Location = New System.Drawing.Point(611, 10)
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Name = "Tab_Control_Performance_Advisor_Tab_Run_Scan_Button"
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Size = New System.Drawing.Size(141, 38)
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.TabIndex = 35
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.Text = "Scan"
        Me.Tab_Control_Performance_Advisor_Tab_Run_Scan_Button.UseVisualStyleBackColor = True
        '
        'Tab_Control_Performance_Advisor_Status_Label
        '
        Me.Tab_Control_Performance_Advisor_Status_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Performance_Advisor_Status_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Performance_Advisor_Status_Label.Location = New System.Drawing.Point(450, 51)
        Me.Tab_Control_Performance_Advisor_Status_Label.Name = "Tab_Control_Performance_Advisor_Status_Label"
        Me.Tab_Control_Performance_Advisor_Status_Label.Size = New System.Drawing.Size(302, 17)
        Me.Tab_Control_Performance_Advisor_Status_Label.TabIndex = 37
        Me.Tab_Control_Performance_Advisor_Status_Label.Text = "Run a scan"
        Me.Tab_Control_Performance_Advisor_Status_Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Segoe UI", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(299, 7)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(116, 86)
        Me.Label124.TabIndex = 58
        Me.Label124.Text = "🗝"
        Me.Label124.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(166, 101)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(378, 32)
        Me.Label123.TabIndex = 57
        Me.Label123.Text = "Activate Easy Gamer Utility PRO"
        Me.Label123.Visible = False
        '
        'Settings_Membership_Faq_Button
        '
        Me.Settings_Membership_Faq_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Settings_Membership_Faq_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Membership_Faq_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Membership_Faq_Button.ForeColor = System.Drawing.Color.White
        Me.Settings_Membership_Faq_Button.Location = New System.Drawing.Point(341, 212)
        Me.Settings_Membership_Faq_Button.Name = "Settings_Membership_Faq_Button"
        Me.Settings_Membership_Faq_Button.Size = New System.Drawing.Size(159, 50)
        Me.Settings_Membership_Faq_Button.TabIndex = 47
        Me.Settings_Membership_Faq_Button.Text = "Membership FAQs"
        Me.Settings_Membership_Faq_Button.UseVisualStyleBackColor = True
        Me.Settings_Membership_Faq_Button.Visible = False
        '
        'Settings_Upgrade_Button
        '
        Me.Settings_Upgrade_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Settings_Upgrade_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Upgrade_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Upgrade_Button.ForeColor = System.Drawing.Color.White
        Me.Settings_Upgrade_Button.Location = New System.Drawing.Point(11, 212)
        Me.Settings_Upgrade_Button.Name = "Settings_Upgrade_Button"
        Me.Settings_Upgrade_Button.Size = New System.Drawing.Size(159, 50)
        Me.Settings_Upgrade_Button.TabIndex = 34
        Me.Settings_Upgrade_Button.Text = "Activate PRO"
        Me.Settings_Upgrade_Button.UseVisualStyleBackColor = True
        Me.Settings_Upgrade_Button.Visible = False
        '
        'Settings_Upgrade_Button2
        '
        Me.Settings_Upgrade_Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Settings_Upgrade_Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Upgrade_Button2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Upgrade_Button2.ForeColor = System.Drawing.Color.White
        Me.Settings_Upgrade_Button2.Location = New System.Drawing.Point(176, 212)
        Me.Settings_Upgrade_Button2.Name = "Settings_Upgrade_Button2"
        Me.Settings_Upgrade_Button2.Size = New System.Drawing.Size(159, 50)
        Me.Settings_Upgrade_Button2.TabIndex = 51
        Me.Settings_Upgrade_Button2.Text = "Upgrade to PRO"
        Me.Settings_Upgrade_Button2.UseVisualStyleBackColor = True
        Me.Settings_Upgrade_Button2.Visible = False
        '
        'Settings_Current_Subscription_Label
        '
        Me.Settings_Current_Subscription_Label.AutoSize = True
        Me.Settings_Current_Subscription_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Current_Subscription_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Current_Subscription_Label.Location = New System.Drawing.Point(11, 155)
        Me.Settings_Current_Subscription_Label.Name = "Settings_Current_Subscription_Label"
        Me.Settings_Current_Subscription_Label.Size = New System.Drawing.Size(144, 15)
        Me.Settings_Current_Subscription_Label.TabIndex = 52
        Me.Settings_Current_Subscription_Label.Text = "Current Subscription: Free"
        Me.Settings_Current_Subscription_Label.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(553, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "When you upgrade to PRO the product key will be sent to your email. So please chec" &
    "k your spam folder or"
        Me.Label11.Visible = False
        '
        'Settings_Contact_Us_Label
        '
        Me.Settings_Contact_Us_Label.AutoSize = True
        Me.Settings_Contact_Us_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Settings_Contact_Us_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Contact_Us_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Contact_Us_Label.Location = New System.Drawing.Point(560, 269)
        Me.Settings_Contact_Us_Label.Name = "Settings_Contact_Us_Label"
        Me.Settings_Contact_Us_Label.Size = New System.Drawing.Size(107, 13)
        Me.Settings_Contact_Us_Label.TabIndex = 54
        Me.Settings_Contact_Us_Label.Text = "contact us for help."
        Me.Settings_Contact_Us_Label.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(11, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(127, 15)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Your PRO Product Key:"
        Me.Label18.Visible = False
        '
        'Settings_EGU_PRO_Show_Product_key_Label
        '
        Me.Settings_EGU_PRO_Show_Product_key_Label.AutoSize = True
        Me.Settings_EGU_PRO_Show_Product_key_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_EGU_PRO_Show_Product_key_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_EGU_PRO_Show_Product_key_Label.Location = New System.Drawing.Point(138, 178)
        Me.Settings_EGU_PRO_Show_Product_key_Label.Name = "Settings_EGU_PRO_Show_Product_key_Label"
        Me.Settings_EGU_PRO_Show_Product_key_Label.Size = New System.Drawing.Size(29, 15)
        Me.Settings_EGU_PRO_Show_Product_key_Label.TabIndex = 56
        Me.Settings_EGU_PRO_Show_Product_key_Label.Text = "N/A"
        Me.Settings_EGU_PRO_Show_Product_key_Label.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label91.Location = New System.Drawing.Point(509, 808)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(135, 13)
        Me.Label91.TabIndex = 96
        Me.Label91.Text = "Unlock more with PRO"
        Me.Label91.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(36, 807)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(233, 13)
        Me.Label84.TabIndex = 93
        Me.Label84.Text = "Save your work before running the booster."
        '
        'Booster_Tab_Sign_Out_User_Profiles_CheckBox
        '
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.AutoSize = True
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.ForeColor = System.Drawing.Color.White
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.Location = New System.Drawing.Point(39, 787)
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.Name = "Booster_Tab_Sign_Out_User_Profiles_CheckBox"
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.Size = New System.Drawing.Size(188, 17)
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.TabIndex = 83
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.Text = "Sign out all other users profiles"
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.UseVisualStyleBackColor = True
        Me.Booster_Tab_Sign_Out_User_Profiles_CheckBox.Visible = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(1399, 84)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(118, 17)
        Me.Label109.TabIndex = 85
        Me.Label109.Text = "Monitor Ghosting"
        Me.Label109.Visible = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(1402, 63)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(126, 17)
        Me.Label108.TabIndex = 84
        Me.Label108.Text = "Keyboard Ghosting"
        Me.Label108.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(1398, 107)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 17)
        Me.Label92.TabIndex = 81
        Me.Label92.Text = "Anti-Cheats"
        Me.Label92.Visible = False
        '
        'Settings_Give_Feedback_Label
        '
        Me.Settings_Give_Feedback_Label.AutoSize = True
        Me.Settings_Give_Feedback_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Settings_Give_Feedback_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Give_Feedback_Label.ForeColor = System.Drawing.Color.White
        Me.Settings_Give_Feedback_Label.Location = New System.Drawing.Point(150, 1080)
        Me.Settings_Give_Feedback_Label.Name = "Settings_Give_Feedback_Label"
        Me.Settings_Give_Feedback_Label.Size = New System.Drawing.Size(168, 15)
        Me.Settings_Give_Feedback_Label.TabIndex = 48
        Me.Settings_Give_Feedback_Label.Text = "Give Feedback or Report a Bug"
        '
        'Info_Textbox
        '
        Me.Info_Textbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info_Textbox.ForeColor = System.Drawing.Color.White
        Me.Info_Textbox.Location = New System.Drawing.Point(12, 909)
        Me.Info_Textbox.Multiline = True
        Me.Info_Textbox.Name = "Info_Textbox"
        Me.Info_Textbox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Info_Textbox.Size = New System.Drawing.Size(718, 147)
        Me.Info_Textbox.TabIndex = 23
        Me.Info_Textbox.Visible = False
        '
        'Info_Textbox_Label
        '
        Me.Info_Textbox_Label.AutoSize = True
        Me.Info_Textbox_Label.BackColor = System.Drawing.SystemColors.Window
        Me.Info_Textbox_Label.ForeColor = System.Drawing.Color.White
        Me.Info_Textbox_Label.Location = New System.Drawing.Point(609, 1067)
        Me.Info_Textbox_Label.Name = "Info_Textbox_Label"
        Me.Info_Textbox_Label.Size = New System.Drawing.Size(35, 13)
        Me.Info_Textbox_Label.TabIndex = 24
        Me.Info_Textbox_Label.Text = "Close"
        Me.Info_Textbox_Label.Visible = False
        '
        'Helpful_Links_ComboBox
        '
        Me.Helpful_Links_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Helpful_Links_ComboBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Helpful_Links_ComboBox.ForeColor = System.Drawing.Color.White
        Me.Helpful_Links_ComboBox.FormattingEnabled = True
        Me.Helpful_Links_ComboBox.Items.AddRange(New Object() {"How To Speed Up Windows Guide", "Update NVIDIA Driver Guide", "Update AMD Driver Guide", "Update Intel Driver Guide", "Install Old NVIDIA Driver Guide", "Install Old AMD Driver Guide", "Windows 11 Ultimate Power Plan Guide", "Windows 10 Ultimate Power Plan Guide"})
        Me.Helpful_Links_ComboBox.Location = New System.Drawing.Point(803, 141)
        Me.Helpful_Links_ComboBox.Name = "Helpful_Links_ComboBox"
        Me.Helpful_Links_ComboBox.Size = New System.Drawing.Size(211, 21)
        Me.Helpful_Links_ComboBox.TabIndex = 25
        '
        'Activate_Label
        '
        Me.Activate_Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Activate_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activate_Label.ForeColor = System.Drawing.Color.DarkOrange
        Me.Activate_Label.Location = New System.Drawing.Point(803, 169)
        Me.Activate_Label.Name = "Activate_Label"
        Me.Activate_Label.Size = New System.Drawing.Size(181, 48)
        Me.Activate_Label.TabIndex = 27
        Me.Activate_Label.Text = "ACTIVATE PRO"
        Me.Activate_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Game_Launchers_ToolStripMenuItem, Me.Screenshots_ToolStripMenuItem, Me.Game_Boost_ToolStripMenuItem, Me.ToolStripSeparator1, Me.Open_ToolStripMenuItem, Me.Close_ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(177, 120)
        '
        'Game_Launchers_ToolStripMenuItem
        '
        Me.Game_Launchers_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Steam_Launcher_ToolStripMenuItem, Me.EA_App_Launcher_ToolStripMenuItem, Me.UbisoftConnect_Launcher_ToolStripMenuItem, Me.Epic_Games_Launcher_ToolStripMenuItem, Me.BattleNet_Launcher_ToolStripMenuItem})
        Me.Game_Launchers_ToolStripMenuItem.Name = "Game_Launchers_ToolStripMenuItem"
        Me.Game_Launchers_ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Game_Launchers_ToolStripMenuItem.Text = "Game Launchers"
        '
        'Steam_Launcher_ToolStripMenuItem
        '
        Me.Steam_Launcher_ToolStripMenuItem.Name = "Steam_Launcher_ToolStripMenuItem"
        Me.Steam_Launcher_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Steam_Launcher_ToolStripMenuItem.Text = "Launch Steam"
        '
        'EA_App_Launcher_ToolStripMenuItem
        '
        Me.EA_App_Launcher_ToolStripMenuItem.Name = "EA_App_Launcher_ToolStripMenuItem"
        Me.EA_App_Launcher_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EA_App_Launcher_ToolStripMenuItem.Text = "Launch EA App"
        '
        'UbisoftConnect_Launcher_ToolStripMenuItem
        '
        Me.UbisoftConnect_Launcher_ToolStripMenuItem.Name = "UbisoftConnect_Launcher_ToolStripMenuItem"
        Me.UbisoftConnect_Launcher_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.UbisoftConnect_Launcher_ToolStripMenuItem.Text = "Launch Ubisoft Connect"
        '
        'Epic_Games_Launcher_ToolStripMenuItem
        '
        Me.Epic_Games_Launcher_ToolStripMenuItem.Name = "Epic_Games_Launcher_ToolStripMenuItem"
        Me.Epic_Games_Launcher_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.Epic_Games_Launcher_ToolStripMenuItem.Text = "Launch Epic Games"
        '
        'BattleNet_Launcher_ToolStripMenuItem
        '
        Me.BattleNet_Launcher_ToolStripMenuItem.Name = "BattleNet_Launcher_ToolStripMenuItem"
        Me.BattleNet_Launcher_ToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.BattleNet_Launcher_ToolStripMenuItem.Text = "Launch Battle.net"
        '
        'Screenshots_ToolStripMenuItem
        '
        Me.Screenshots_ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Steam_Screenshots_ToolStripMenuItem, Me.Ubisoft_Screenshots_ToolStripMenuItem})
        Me.Screenshots_ToolStripMenuItem.Name = "Screenshots_ToolStripMenuItem"
        Me.Screenshots_ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Screenshots_ToolStripMenuItem.Text = "Screenshots"
        '
        'Steam_Screenshots_ToolStripMenuItem
        '
        Me.Steam_Screenshots_ToolStripMenuItem.Name = "Steam_Screenshots_ToolStripMenuItem"
        Me.Steam_Screenshots_ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Steam_Screenshots_ToolStripMenuItem.Text = "Steam"
        '
        'Ubisoft_Screenshots_ToolStripMenuItem
        '
        Me.Ubisoft_Screenshots_ToolStripMenuItem.Name = "Ubisoft_Screenshots_ToolStripMenuItem"
        Me.Ubisoft_Screenshots_ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Ubisoft_Screenshots_ToolStripMenuItem.Text = "Ubisoft Connect"
        '
        'Game_Boost_ToolStripMenuItem
        '
        Me.Game_Boost_ToolStripMenuItem.Name = "Game_Boost_ToolStripMenuItem"
        Me.Game_Boost_ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Game_Boost_ToolStripMenuItem.Text = "Turn On Game Boost"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(173, 6)
        '
        'Open_ToolStripMenuItem
        '
        Me.Open_ToolStripMenuItem.Name = "Open_ToolStripMenuItem"
        Me.Open_ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Open_ToolStripMenuItem.Text = "Open Easy Gamer Utility"
        '
        'Close_ToolStripMenuItem
        '
        Me.Close_ToolStripMenuItem.Name = "Close_ToolStripMenuItem"
        Me.Close_ToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.Close_ToolStripMenuItem.Text = "Exit"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Easy Gamer Utility"
        Me.NotifyIcon1.Visible = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(812, 266)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 31
        Me.Label36.Text = "Label36"
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Main_TabControl)
        Me.Panel1.Location = New System.Drawing.Point(7, 97)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(736, 427)
        Me.Panel1.TabIndex = 32
        '
        'Tab_Control_Clean_Label
        '
        Me.Tab_Control_Clean_Label.AutoSize = True
        Me.Tab_Control_Clean_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Clean_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Clean_Label.Location = New System.Drawing.Point(89, 75)
        Me.Tab_Control_Clean_Label.Name = "Tab_Control_Clean_Label"
        Me.Tab_Control_Clean_Label.Size = New System.Drawing.Size(43, 15)
        Me.Tab_Control_Clean_Label.TabIndex = 33
        Me.Tab_Control_Clean_Label.Text = "CLEAN"
        '
        'Tab_Control_Game_Files_Label
        '
        Me.Tab_Control_Game_Files_Label.AutoSize = True
        Me.Tab_Control_Game_Files_Label.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Control_Game_Files_Label.ForeColor = System.Drawing.Color.White
        Me.Tab_Control_Game_Files_Label.Location = New System.Drawing.Point(199, 75)
        Me.Tab_Control_Game_Files_Label.Name = "Tab_Control_Game_Files_Label"
        Me.Tab_Control_Game_Files_Label.Size = New System.Drawing.Size(36, 15)
        Me.Tab_Control_Game_Files_Label.TabIndex = 34
        Me.Tab_Control_Game_Files_Label.Text = "FILES"
        '
        'Tab_Control_GPU_Drivers_Label
        '
        Me.Tab_Control_GPU_Drivers_Label.AutoSize = True
    End Sub

End Class
