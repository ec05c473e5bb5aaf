' Declares the state and the controls for the program's main window as part of a partial Form1
' class that inherits the Windows Forms Form and is marked as designer generated. Two
' CancellationTokenSource fields let two separate scans be cancelled independently of each other.
' A dictionary keyed by an Integer holds a LastUpdate time and a CpuTime span for each entry, and
' two Double thresholds sit beside it. A kernel32 P/Invoke exposes SetProcessWorkingSetSize. The
' remaining fields are Friend WithEvents controls, so any code in the assembly can reach them and
' methods in this class can bind to their events with Handles clauses.
Imports System.Runtime.InteropServices
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Cancel event for Cleaner
    Private cancelCleanerScan As CancellationTokenSource

    ' Cancel event for Storage
    Private cancelStorageScan As CancellationTokenSource

    ''' <summary>
    ''' Point is a value type, so startPoint is never Nothing and reads as (0, 0) until something
    ''' assigns it.
    ''' </summary>
    Private startPoint As Point
    ''' <summary>
    ''' isVerified starts as False, and code that reads it gets False until some method assigns
    ''' True.
    ''' </summary>
    Private isVerified As Boolean

    ''' <summary>
    ''' Shared, so it can be called without a form instance. When both sizes are -1, Windows trims
    ''' the given process's working set. The handle must carry the access rights Windows requires to
    ''' change quotas. The call returns True on success and False on failure, and the Integer size
    ''' parameters are passed as 32-bit values.
    ''' </summary>
    <DllImport("kernel32.dll")>
    Public Shared Function SetProcessWorkingSetSize(hProcess As IntPtr, dwMinimumWorkingSetSize As Integer, dwMaximumWorkingSetSize As Integer) As Boolean
    End Function

    'Game Booster Variables
    ' Store the CPU usage of each process and the time it was last updated
    Dim processCpuUsage As Dictionary(Of Integer, (LastUpdate As DateTime, CpuTime As TimeSpan))

    ' Thresholds for CPU and RAM usage
    Dim CpuThreshold As Double
    ''' <summary>
    ''' Both thresholds are Doubles that read 0 until assigned. processCpuUsage above is only
    ''' declared, so it stays Nothing until a Dictionary is created, and adding to it or reading
    ''' from it before then throws a NullReferenceException.
    ''' </summary>
    Dim RamThresholdMB As Double

    ''' <summary>
    ''' Follows the Windows Forms designer pattern: this container tracks non-visual components so
    ''' they can be disposed together with the form. It stays Nothing until assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these controls are WithEvents, assigning a different instance to one of them moves
    ''' every Handles-clause handler from the old control to the new one. Setting a field to Nothing
    ''' detaches those handlers.
    ''' </summary>
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents Label49 As Label
    Friend WithEvents Game_Fixer_Roblox_Button As Button
    Friend WithEvents Game_Fixer_Roblox_Label As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Launch_Save_Purchase_Pro_Label As Label
    Friend WithEvents Game_Fixer_Label_Trial As Label
    Friend WithEvents Game_Fixer_Label_Trial2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Tab_Control_Clean_Label As Label
    Friend WithEvents Tab_Control_Game_Files_Label As Label
    Friend WithEvents Tab_Control_GPU_Drivers_Label As Label
    Friend WithEvents Tab_Control_Network_Label As Label
    Friend WithEvents Tab_Control_Launch_Label As Label
    Friend WithEvents Tab_Control_Game_Fixer_Label As Label
    Friend WithEvents EGU_Logo_PictureBox As PictureBox
    Friend WithEvents Easy_Gamer_Utility_Title_Label As Label
    Friend WithEvents EGU_Pro_Logo_PictureBox As PictureBox
    Friend WithEvents Close_Label As Label
    Friend WithEvents Minimize_Label As Label
    Friend WithEvents Open_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents Tab_Control_Settings_Label As Label
    Friend WithEvents Buy_Pro_Label As Label
    Friend WithEvents Settings_Upgrade_Button As Button
    Friend WithEvents Settings_Start_With_Windows_CheckBox As CheckBox
    Friend WithEvents Settings_Save_Button As Button
    Friend WithEvents AD_Holder_PictureBox As PictureBox
    Friend WithEvents AD_Site_URL_Label As Label
    Friend WithEvents AD_Holder_PictureBox_Close_Label As Label
    Friend WithEvents Settings_Saved_Label As Label
    Friend WithEvents Settings_Show_Update_Window_CheckBox As CheckBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Launch_Enter_Bios_Button As Button
    Friend WithEvents Launch_Start_Game_Windows_CheckBox As CheckBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Launch_Game_Selected_Label As Label
    Friend WithEvents Launch_Enter_Troubleshoot_Button As Button
    Friend WithEvents Label59 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Game_Fixer_Minecraft_Label As Label
    Friend WithEvents Game_Fixer_Minecraft_Button As Button
    Friend WithEvents Game_Fixer_Backup_Folder_Button As Button
    Friend WithEvents Label67 As Label
    Friend WithEvents Remove_Network_Adapter_Button As Button
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    ''' <summary>
    ''' CleanerTab_DataGridView and CleanerTab_Preview_Grid are separate DataGridView instances, so
    ''' rows, selection and sort order in one do not affect the other.
    ''' </summary>
    Friend WithEvents CleanerTab_DataGridView As DataGridView
    Friend WithEvents CleanerTab_Status_Label As Label
    Friend WithEvents CleanerTab_ProgressBar As ProgressBar
    Friend WithEvents CleanerTab_Add_Custom_Game_Path_Button As Button
    Friend WithEvents CleanerTab_Items_Label As Label
    Friend WithEvents CleanerTab_Total_Label As Label
    Friend WithEvents CleanerTab_Largest_Game_Label As Label
    Friend WithEvents CleanerTab_Panel7 As Panel
    Friend WithEvents CleanerTab_Panel6 As Panel
    Friend WithEvents CleanerTab_Panel5 As Panel
    Friend WithEvents CleanerTab_DataGridView_Description_Label As Label
    Friend WithEvents Label149 As Label
    Friend WithEvents CleanerTab_Panel9 As Panel
    Friend WithEvents CleanerTab_Clean_Button As Button
    Friend WithEvents CleanerTab_Panel8 As Panel
    Friend WithEvents Label152 As Label
    Friend WithEvents CleanerTab_Panel8_Header_Label As Label
    Friend WithEvents Label155 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents CleanerTab_Panel9_Header_Label As Label
    Friend WithEvents CleanerTab_Largest_Game_Size_Label As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label156 As Label
    Friend WithEvents CleanerTab_Preview_Grid As DataGridView
    Friend WithEvents CleanerTab_DataGridView_Back_Button As Button
    Friend WithEvents CleanerTab_DataGridView_All_Filter_Button As Button
    Friend WithEvents CleanerTab_DataGridView_Apps_Filter_Button As Button
    Friend WithEvents CleanerTab_DataGridView_Games_Filter_Button As Button
    Friend WithEvents CleanerTab_DataGridView_Search_TextBox_Panel As Panel
    Friend WithEvents CleanerTab_DataGridView_Search_TextBox As TextBox
    Friend WithEvents Label150 As Label
    ''' <summary>
    ''' Form already has a MainMenuStrip property, and this field of the same name hides it inside
    ''' Form1. Code here that reads or assigns MainMenuStrip uses the field and does not change
    ''' which strip the form treats as its main menu. MyBase.MainMenuStrip still reaches the
    ''' inherited property.
    ''' </summary>
    Friend WithEvents MainMenuStrip As MenuStrip
    ''' <summary>
    ''' The numbers in these ToolStripMenuItem names play no part in the order of the items. A menu
    ''' shows its items in the order they were added to its Items or DropDownItems collection.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents Settings_Share_Usage_Analytics_CheckBox As CheckBox
    ''' <summary>
    ''' TabPage37, like TabPage6 and TabPage7, is shown only after it is added to a TabControl's
    ''' TabPages collection. Declaring the field alone displays nothing.
    ''' </summary>
    Friend WithEvents TabPage37 As TabPage
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_Run_Scan_Button As Button
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_FlowLayoutPanel As FlowLayoutPanel
    Friend WithEvents Tab_Control_Performance_Advisor_Status_Label As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_Top_Panel As Panel
    Friend WithEvents Label157 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_Panel As Panel
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_Label As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_Description_Label As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_Status_Label As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_Total_Label As Label
    Friend WithEvents Tab_Control_Performance_Advisor_Tab_HealthScore_PictureBox As PictureBox
    Friend WithEvents Tab_Control_Performance_Advisor_Label As Label
    Friend WithEvents Label158 As Label
    ''' <summary>
    ''' A CheckBox reports Checked as False until it is set or clicked, so each of these booster
    ''' options reads as off unless something assigns it.
    ''' </summary>
    Friend WithEvents Booster_Tab_Show_Auto_Free_Memory_Notification_CheckBox As CheckBox
    Friend WithEvents RunEGUAsAdminToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Tab_Control_Diagnose_Tab_DataGridView_ProgressBar As ProgressBar
    Friend WithEvents Booster_Tab_Disable_Secondary_Monitors_CheckBox As CheckBox
    Friend WithEvents Label159 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label161 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Label165 As Label
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As ToolStripMenuItem
    Friend WithEvents Booster_Tab_Close_Overlays_CheckBox As CheckBox
    Friend WithEvents Label166 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Activate_Panel1 As Panel
    ''' <summary>
    ''' Both activation TextBox fields hold raw user-typed text. Their Text includes any leading or
    ''' trailing spaces and any letter case the user entered.
    ''' </summary>
    Friend WithEvents Settings_Tab_Activate_PRO_Email_TextBox As TextBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents Label167 As Label
    Friend WithEvents Settings_Tab_Purchase_PRO_Button As Button
    Friend WithEvents Settings_Tab_Activate_PRO_Button As Button
    Friend WithEvents Settings_Tab_Activate_PRO_TextBox As TextBox
    Friend WithEvents Label168 As Label
    Friend WithEvents Label169 As Label
    Friend WithEvents Settings_Tab_Activate_PRO_TextBox_Label As Label
    Friend WithEvents Settings_Tab_Activate_PRO_Email_TextBox_Label As Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 while nothing is selected, and in that state
    ''' SelectedItem is Nothing, so code reading the selection must handle that case.
    ''' </summary>
    Friend WithEvents Settings_Tab_Legacy_ComboBox As ComboBox

End Class
