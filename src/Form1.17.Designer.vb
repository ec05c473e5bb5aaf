Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Dead_PixelTab_Start_Test_Button As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Dead_PixelTab_Start_Test_Custom_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Orange_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Pink_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Yellow_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Blue_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Green_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Red_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_Black_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Dead_PixelTab_Start_Test_White_Color_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Dead_PixelTab_Run_Fixer_Button As System.Windows.Forms.Button
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Dead_Pixel_Tab_Border_Panel As System.Windows.Forms.Panel
    Friend WithEvents Booster_Tab_Game_Boost_Auto_Games_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Booster_Tab_Custom_Auto_Games_Button As System.Windows.Forms.Button
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel_ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Game_Booster_Auto_Game_Detect_Timer As System.Windows.Forms.Timer
    Friend WithEvents Booster_Tab_Game_Boost_Auto_Games_Label As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents AttemptFixGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Steam_Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ubisoft_Screenshots_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Game_Boost_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Booster_Tab_Free_Memory_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Booster_Tab_Custom_Auto_Free_Memory_Button As System.Windows.Forms.Button
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Auto_Free_Memory_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Game_Booster_Auto_Free_Memory_Timer As System.Windows.Forms.Timer
    Friend WithEvents Booster_Tab_Custom_Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_Close_Label As System.Windows.Forms.Label
    Friend WithEvents Booster_Tab_Custom_Panel2_Save_Button As System.Windows.Forms.Button
    Friend WithEvents GameFiles_Tab_SaveData_Backup_Button As System.Windows.Forms.Button

    Friend WithEvents TabPage27 As System.Windows.Forms.TabPage
End Class
