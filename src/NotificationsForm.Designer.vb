<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotificationsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NotificationsForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Main_Notifications_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Game_Launch_Tab_Delay_Launch_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Game_Launch_Tab_Game_Name_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AD_Popup_No_Thanks_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_PictureBox = New System.Windows.Forms.PictureBox()
        Me.AD_Popup_Shown_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_Button = New System.Windows.Forms.Button()
        Me.AD_Popup_Info_Label = New System.Windows.Forms.Label()
        Me.AD_Popup_Title_Label = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Feedback_Popup_Shown_Label = New System.Windows.Forms.Label()
        Me.Feedback_Popup_Button = New System.Windows.Forms.Button()
        Me.Feedback_Popup_Info_Label = New System.Windows.Forms.Label()
        Me.Feedback_Popup_Title_Label = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Clean_Files_Tab_Files_Removed_Label = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Game_Boost_Title_Label = New System.Windows.Forms.Label()
        Me.Game_Boost_Cancel_Button = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Optimizer_Settings_Button = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NewUpdate_Dont_Show_Label = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NewUpdate_Button = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.PriceMonitor_GameName_Label = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PriceMonitor_APPID_Label = New System.Windows.Forms.Label()
        Me.Close_Label = New System.Windows.Forms.Label()
        Me.Header_Label = New System.Windows.Forms.Label()
        Me.Game_Boost_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Form_Hide_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Main_Notifications_TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.AD_Popup_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Main_Notifications_TabControl)
        Me.Panel1.Location = New System.Drawing.Point(-8, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(722, 376)
        Me.Panel1.TabIndex = 0
        '
        'Main_Notifications_TabControl
        '
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage3)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage4)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage5)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage6)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage7)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage8)
        Me.Main_Notifications_TabControl.Controls.Add(Me.TabPage9)
        Me.Main_Notifications_TabControl.Location = New System.Drawing.Point(3, -6)
        Me.Main_Notifications_TabControl.Name = "Main_Notifications_TabControl"
        Me.Main_Notifications_TabControl.SelectedIndex = 0
        Me.Main_Notifications_TabControl.Size = New System.Drawing.Size(669, 331)
        Me.Main_Notifications_TabControl.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(641, 305)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DimGray
        Me.TabPage1.Controls.Add(Me.Game_Launch_Tab_Delay_Launch_Button)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Game_Launch_Tab_Game_Name_Label)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(641, 305)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Game_Launch"
        '
        'Game_Launch_Tab_Delay_Launch_Button
        '
        Me.Game_Launch_Tab_Delay_Launch_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Launch_Tab_Delay_Launch_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Launch_Tab_Delay_Launch_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Launch_Tab_Delay_Launch_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Launch_Tab_Delay_Launch_Button.Location = New System.Drawing.Point(179, 111)
        Me.Game_Launch_Tab_Delay_Launch_Button.Name = "Game_Launch_Tab_Delay_Launch_Button"
        Me.Game_Launch_Tab_Delay_Launch_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Launch_Tab_Delay_Launch_Button.TabIndex = 7
        Me.Game_Launch_Tab_Delay_Launch_Button.Text = "Delay For 5 Minutes"
        Me.Game_Launch_Tab_Delay_Launch_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(113, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Game Launcher"
        '
        'Game_Launch_Tab_Game_Name_Label
        '
        Me.Game_Launch_Tab_Game_Name_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Launch_Tab_Game_Name_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Launch_Tab_Game_Name_Label.Location = New System.Drawing.Point(6, 51)
        Me.Game_Launch_Tab_Game_Name_Label.Name = "Game_Launch_Tab_Game_Name_Label"
        Me.Game_Launch_Tab_Game_Name_Label.Size = New System.Drawing.Size(329, 20)
        Me.Game_Launch_Tab_Game_Name_Label.TabIndex = 5
        Me.Game_Launch_Tab_Game_Name_Label.Text = "Woops I forgot the name of the game"
        Me.Game_Launch_Tab_Game_Name_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(93, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Is about to start in 5 seconds"
        '
        'Game_Launch_Tab_Cancel_Cancel_Launch_Button
        '
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.Location = New System.Drawing.Point(13, 111)
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.Name = "Game_Launch_Tab_Cancel_Cancel_Launch_Button"
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.TabIndex = 1
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.Text = "Cancel Game Launch"
        Me.Game_Launch_Tab_Cancel_Cancel_Launch_Button.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.AD_Popup_No_Thanks_Label)
        Me.TabPage2.Controls.Add(Me.AD_Popup_PictureBox)
        Me.TabPage2.Controls.Add(Me.AD_Popup_Shown_Label)
        Me.TabPage2.Controls.Add(Me.AD_Popup_Button)
        Me.TabPage2.Controls.Add(Me.AD_Popup_Info_Label)
        Me.TabPage2.Controls.Add(Me.AD_Popup_Title_Label)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(641, 305)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "AD_Popup"
        '
        'AD_Popup_No_Thanks_Label
        '
        Me.AD_Popup_No_Thanks_Label.AutoSize = True
        Me.AD_Popup_No_Thanks_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Popup_No_Thanks_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_No_Thanks_Label.ForeColor = System.Drawing.Color.OrangeRed
        Me.AD_Popup_No_Thanks_Label.Location = New System.Drawing.Point(51, 155)
        Me.AD_Popup_No_Thanks_Label.Name = "AD_Popup_No_Thanks_Label"
        Me.AD_Popup_No_Thanks_Label.Size = New System.Drawing.Size(243, 17)
        Me.AD_Popup_No_Thanks_Label.TabIndex = 11
        Me.AD_Popup_No_Thanks_Label.Text = "No thanks, dont show this offer again"
        '
        'AD_Popup_PictureBox
        '
        Me.AD_Popup_PictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Popup_PictureBox.Location = New System.Drawing.Point(376, 94)
        Me.AD_Popup_PictureBox.Name = "AD_Popup_PictureBox"
        Me.AD_Popup_PictureBox.Size = New System.Drawing.Size(345, 170)
        Me.AD_Popup_PictureBox.TabIndex = 0
        Me.AD_Popup_PictureBox.TabStop = False
        '
        'AD_Popup_Shown_Label
        '
        Me.AD_Popup_Shown_Label.AutoSize = True
        Me.AD_Popup_Shown_Label.Location = New System.Drawing.Point(7, 10)
        Me.AD_Popup_Shown_Label.Name = "AD_Popup_Shown_Label"
        Me.AD_Popup_Shown_Label.Size = New System.Drawing.Size(32, 13)
        Me.AD_Popup_Shown_Label.TabIndex = 10
        Me.AD_Popup_Shown_Label.Text = "False"
        Me.AD_Popup_Shown_Label.Visible = False
        '
        'AD_Popup_Button
        '
        Me.AD_Popup_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AD_Popup_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.AD_Popup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AD_Popup_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Button.ForeColor = System.Drawing.Color.White
        Me.AD_Popup_Button.Location = New System.Drawing.Point(95, 94)
        Me.AD_Popup_Button.Name = "AD_Popup_Button"
        Me.AD_Popup_Button.Size = New System.Drawing.Size(150, 52)
        Me.AD_Popup_Button.TabIndex = 9
        Me.AD_Popup_Button.Text = "Button Message"
        Me.AD_Popup_Button.UseVisualStyleBackColor = True
        '
        'AD_Popup_Info_Label
        '
        Me.AD_Popup_Info_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Info_Label.ForeColor = System.Drawing.Color.White
        Me.AD_Popup_Info_Label.Location = New System.Drawing.Point(13, 43)
        Me.AD_Popup_Info_Label.Name = "AD_Popup_Info_Label"
        Me.AD_Popup_Info_Label.Size = New System.Drawing.Size(316, 46)
        Me.AD_Popup_Info_Label.TabIndex = 8
        Me.AD_Popup_Info_Label.Text = "Label4"
        Me.AD_Popup_Info_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AD_Popup_Title_Label
        '
        Me.AD_Popup_Title_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD_Popup_Title_Label.ForeColor = System.Drawing.Color.White
        Me.AD_Popup_Title_Label.Location = New System.Drawing.Point(13, 6)
        Me.AD_Popup_Title_Label.Name = "AD_Popup_Title_Label"
        Me.AD_Popup_Title_Label.Size = New System.Drawing.Size(316, 27)
        Me.AD_Popup_Title_Label.TabIndex = 7
        Me.AD_Popup_Title_Label.Text = "Title Message Here"
        Me.AD_Popup_Title_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.DimGray
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Shown_Label)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Button)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Info_Label)
        Me.TabPage4.Controls.Add(Me.Feedback_Popup_Title_Label)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(641, 305)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Feedback"
        '
        'Feedback_Popup_Shown_Label
        '
        Me.Feedback_Popup_Shown_Label.AutoSize = True
        Me.Feedback_Popup_Shown_Label.Location = New System.Drawing.Point(13, 5)
        Me.Feedback_Popup_Shown_Label.Name = "Feedback_Popup_Shown_Label"
        Me.Feedback_Popup_Shown_Label.Size = New System.Drawing.Size(32, 13)
        Me.Feedback_Popup_Shown_Label.TabIndex = 13
        Me.Feedback_Popup_Shown_Label.Text = "False"
        Me.Feedback_Popup_Shown_Label.Visible = False
        '
        'Feedback_Popup_Button
        '
        Me.Feedback_Popup_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Feedback_Popup_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Feedback_Popup_Button.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feedback_Popup_Button.ForeColor = System.Drawing.Color.White
        Me.Feedback_Popup_Button.Location = New System.Drawing.Point(95, 107)
        Me.Feedback_Popup_Button.Name = "Feedback_Popup_Button"
        Me.Feedback_Popup_Button.Size = New System.Drawing.Size(150, 50)
        Me.Feedback_Popup_Button.TabIndex = 12
        Me.Feedback_Popup_Button.Text = "Button Message"
        Me.Feedback_Popup_Button.UseVisualStyleBackColor = True
        '
        'Feedback_Popup_Info_Label
        '
        Me.Feedback_Popup_Info_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feedback_Popup_Info_Label.ForeColor = System.Drawing.Color.White
        Me.Feedback_Popup_Info_Label.Location = New System.Drawing.Point(13, 55)
        Me.Feedback_Popup_Info_Label.Name = "Feedback_Popup_Info_Label"
        Me.Feedback_Popup_Info_Label.Size = New System.Drawing.Size(316, 49)
        Me.Feedback_Popup_Info_Label.TabIndex = 11
        Me.Feedback_Popup_Info_Label.Text = "Label4"
        Me.Feedback_Popup_Info_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Feedback_Popup_Title_Label
        '
        Me.Feedback_Popup_Title_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feedback_Popup_Title_Label.ForeColor = System.Drawing.Color.White
        Me.Feedback_Popup_Title_Label.Location = New System.Drawing.Point(13, 18)
        Me.Feedback_Popup_Title_Label.Name = "Feedback_Popup_Title_Label"
        Me.Feedback_Popup_Title_Label.Size = New System.Drawing.Size(316, 27)
        Me.Feedback_Popup_Title_Label.TabIndex = 10
        Me.Feedback_Popup_Title_Label.Text = "Title Message Here"
        Me.Feedback_Popup_Title_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.DimGray
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Clean_Files_Tab_Files_Removed_Label)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(641, 305)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Clean Files"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(82, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Cache Files Removed"
        '
        'Clean_Files_Tab_Files_Removed_Label
        '
        Me.Clean_Files_Tab_Files_Removed_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clean_Files_Tab_Files_Removed_Label.ForeColor = System.Drawing.Color.White
        Me.Clean_Files_Tab_Files_Removed_Label.Location = New System.Drawing.Point(11, 62)
        Me.Clean_Files_Tab_Files_Removed_Label.Name = "Clean_Files_Tab_Files_Removed_Label"
        Me.Clean_Files_Tab_Files_Removed_Label.Size = New System.Drawing.Size(322, 94)
        Me.Clean_Files_Tab_Files_Removed_Label.TabIndex = 0
        Me.Clean_Files_Tab_Files_Removed_Label.Text = "True"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.DimGray
        Me.TabPage6.Controls.Add(Me.Game_Boost_Title_Label)
        Me.TabPage6.Controls.Add(Me.Game_Boost_Cancel_Button)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(641, 305)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "GameBoost"
        '
        'Game_Boost_Title_Label
        '
        Me.Game_Boost_Title_Label.AutoSize = True
        Me.Game_Boost_Title_Label.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Boost_Title_Label.ForeColor = System.Drawing.Color.White
        Me.Game_Boost_Title_Label.Location = New System.Drawing.Point(74, 27)
        Me.Game_Boost_Title_Label.Name = "Game_Boost_Title_Label"
        Me.Game_Boost_Title_Label.Size = New System.Drawing.Size(195, 23)
        Me.Game_Boost_Title_Label.TabIndex = 9
        Me.Game_Boost_Title_Label.Text = "Turning On Game Boost"
        '
        'Game_Boost_Cancel_Button
        '
        Me.Game_Boost_Cancel_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Game_Boost_Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Game_Boost_Cancel_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Game_Boost_Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Game_Boost_Cancel_Button.Location = New System.Drawing.Point(94, 104)
        Me.Game_Boost_Cancel_Button.Name = "Game_Boost_Cancel_Button"
        Me.Game_Boost_Cancel_Button.Size = New System.Drawing.Size(150, 50)
        Me.Game_Boost_Cancel_Button.TabIndex = 8
        Me.Game_Boost_Cancel_Button.Text = "Cancel Game Boost"
        Me.Game_Boost_Cancel_Button.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.DimGray
        Me.TabPage7.Controls.Add(Me.Optimizer_Settings_Button)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(641, 305)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "MemoryOptimizer"
        '
        'Optimizer_Settings_Button
        '
        Me.Optimizer_Settings_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Optimizer_Settings_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Optimizer_Settings_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Optimizer_Settings_Button.ForeColor = System.Drawing.Color.White
        Me.Optimizer_Settings_Button.Location = New System.Drawing.Point(95, 101)
        Me.Optimizer_Settings_Button.Name = "Optimizer_Settings_Button"
        Me.Optimizer_Settings_Button.Size = New System.Drawing.Size(150, 50)
        Me.Optimizer_Settings_Button.TabIndex = 10
        Me.Optimizer_Settings_Button.Text = "Optimizer Settings"
        Me.Optimizer_Settings_Button.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(58, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Memory Optimize Complete"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(10, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(322, 30)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "You system will be running a lot smoother now!"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.DimGray
        Me.TabPage8.Controls.Add(Me.Label8)
        Me.TabPage8.Controls.Add(Me.NewUpdate_Dont_Show_Label)
        Me.TabPage8.Controls.Add(Me.Label6)
        Me.TabPage8.Controls.Add(Me.NewUpdate_Button)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(641, 305)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "NewUpdate"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(13, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(305, 55)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "You haven’t updated in a while - don’t miss out on our latest features!"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NewUpdate_Dont_Show_Label
        '
        Me.NewUpdate_Dont_Show_Label.AutoSize = True
        Me.NewUpdate_Dont_Show_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewUpdate_Dont_Show_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewUpdate_Dont_Show_Label.ForeColor = System.Drawing.Color.OrangeRed
        Me.NewUpdate_Dont_Show_Label.Location = New System.Drawing.Point(41, 153)
        Me.NewUpdate_Dont_Show_Label.Name = "NewUpdate_Dont_Show_Label"
        Me.NewUpdate_Dont_Show_Label.Size = New System.Drawing.Size(233, 20)
        Me.NewUpdate_Dont_Show_Label.TabIndex = 12
        Me.NewUpdate_Dont_Show_Label.Text = "Don't show update notifications"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(73, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(178, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "New Update Available"
        '
        'NewUpdate_Button
        '
        Me.NewUpdate_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.NewUpdate_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewUpdate_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewUpdate_Button.ForeColor = System.Drawing.Color.White
        Me.NewUpdate_Button.Location = New System.Drawing.Point(87, 97)
        Me.NewUpdate_Button.Name = "NewUpdate_Button"
        Me.NewUpdate_Button.Size = New System.Drawing.Size(150, 50)
        Me.NewUpdate_Button.TabIndex = 10
        Me.NewUpdate_Button.Text = "Update Now"
        Me.NewUpdate_Button.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Gray
        Me.TabPage9.Controls.Add(Me.PriceMonitor_GameName_Label)
        Me.TabPage9.Controls.Add(Me.Label11)
        Me.TabPage9.Controls.Add(Me.PriceMonitor_APPID_Label)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(661, 305)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "PriceMonitor"
        '
        'PriceMonitor_GameName_Label
        '
        Me.PriceMonitor_GameName_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceMonitor_GameName_Label.ForeColor = System.Drawing.Color.White
        Me.PriceMonitor_GameName_Label.Location = New System.Drawing.Point(12, 55)
        Me.PriceMonitor_GameName_Label.Name = "PriceMonitor_GameName_Label"
        Me.PriceMonitor_GameName_Label.Size = New System.Drawing.Size(319, 41)
        Me.PriceMonitor_GameName_Label.TabIndex = 17
        Me.PriceMonitor_GameName_Label.Text = "APP ID Price Update"
        Me.PriceMonitor_GameName_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(98, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 23)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Steam Price Alert"
        '
        'PriceMonitor_APPID_Label
        '
        Me.PriceMonitor_APPID_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceMonitor_APPID_Label.ForeColor = System.Drawing.Color.White
        Me.PriceMonitor_APPID_Label.Location = New System.Drawing.Point(12, 101)
        Me.PriceMonitor_APPID_Label.Name = "PriceMonitor_APPID_Label"
        Me.PriceMonitor_APPID_Label.Size = New System.Drawing.Size(319, 54)
        Me.PriceMonitor_APPID_Label.TabIndex = 14
        Me.PriceMonitor_APPID_Label.Text = "APP ID Price Update"
        Me.PriceMonitor_APPID_Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Close_Label
        '
        Me.Close_Label.AutoSize = True
        Me.Close_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Label.ForeColor = System.Drawing.Color.White
        Me.Close_Label.Location = New System.Drawing.Point(316, 6)
        Me.Close_Label.Name = "Close_Label"
        Me.Close_Label.Size = New System.Drawing.Size(18, 18)
        Me.Close_Label.TabIndex = 3
        Me.Close_Label.Text = "X"
        '
        'Header_Label
        '
        Me.Header_Label.AutoSize = True
        Me.Header_Label.BackColor = System.Drawing.Color.Transparent
        Me.Header_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Header_Label.ForeColor = System.Drawing.Color.White
        Me.Header_Label.Location = New System.Drawing.Point(11, 6)
        Me.Header_Label.Name = "Header_Label"
        Me.Header_Label.Size = New System.Drawing.Size(137, 21)
        Me.Header_Label.TabIndex = 0
        Me.Header_Label.Text = "Easy Gamer Utility"
        Me.Header_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Game_Boost_Timer
        '
        Me.Game_Boost_Timer.Interval = 3000
        '
        'Form_Hide_Timer
        '
        Me.Form_Hide_Timer.Interval = 10000
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(691, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "340x215"
        '
        'NotificationsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(340, 215)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Header_Label)
        Me.Controls.Add(Me.Close_Label)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotificationsForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Easy Gamer Utility"
        Me.Panel1.ResumeLayout(False)
        Me.Main_Notifications_TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.AD_Popup_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Main_Notifications_TabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Game_Launch_Tab_Cancel_Cancel_Launch_Button As Button
    Friend WithEvents Header_Label As Label
    Friend WithEvents Close_Label As Label
    Friend WithEvents Game_Launch_Tab_Game_Name_Label As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Game_Launch_Tab_Delay_Launch_Button As Button
    Friend WithEvents AD_Popup_Title_Label As Label
    Friend WithEvents AD_Popup_Button As Button
    Friend WithEvents AD_Popup_Info_Label As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Feedback_Popup_Button As Button
    Friend WithEvents Feedback_Popup_Info_Label As Label
    Friend WithEvents Feedback_Popup_Title_Label As Label
    Friend WithEvents AD_Popup_Shown_Label As Label
    Friend WithEvents Feedback_Popup_Shown_Label As Label
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Label4 As Label
    Friend WithEvents Clean_Files_Tab_Files_Removed_Label As Label
    Friend WithEvents AD_Popup_PictureBox As PictureBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Game_Boost_Title_Label As Label
    Friend WithEvents Game_Boost_Cancel_Button As Button
    Friend WithEvents Game_Boost_Timer As Timer
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Optimizer_Settings_Button As Button
    Friend WithEvents Form_Hide_Timer As Timer
    Friend WithEvents AD_Popup_No_Thanks_Label As Label
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Label8 As Label
    Friend WithEvents NewUpdate_Dont_Show_Label As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents NewUpdate_Button As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents PriceMonitor_APPID_Label As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents PriceMonitor_GameName_Label As Label
End Class
