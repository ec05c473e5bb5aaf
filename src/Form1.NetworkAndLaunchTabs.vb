' Runs the Network tab's repair commands and ping tool, keeps the list of games forced to high
' priority, builds the Game Launcher 2 views and refreshes the tray menu's game entries. Commands
' go through RunWindowsCommand, and the ping tool parses the text it returns with PingToolValue,
' giving one grid row per checked server. Each launcher view first calls ShowGL2View, which
' empties the shared list view and resets GL2AllGamesLabelSelected; then one or more Fill methods
' add that launcher's games. The priority list and added Roblox games are saved by calling
' SaveSettingsSub right after each change.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '----------------------------------------------
    '-----NETWORK TAB: TROUBLESHOOT AND PING TOOL----
    '----------------------------------------------

    Private Sub DNS_Clean_Button_Click(sender As Object, e As EventArgs) Handles DNS_Clean_Button.Click
        RunWindowsCommand("ipconfig /flushdns")
        DNS_Clean_Label.Visible = True
    End Sub

    Private Sub Change_IP_Button_Click(sender As Object, e As EventArgs) Handles Change_IP_Button.Click
        ' Releasing then renewing the lease asks the router for a new address.
        RunWindowsCommand("ipconfig /release & ipconfig /renew")
        Change_IP_Label.Visible = True
    End Sub

    Private Sub Reset_Network_Adapter_Button_Click(sender As Object, e As EventArgs) Handles Reset_Network_Adapter_Button.Click
        ' Both resets take effect after a restart, which the label asks for.
        RunWindowsCommand("netsh winsock reset & netsh int ip reset")
        Reset_Network_Adapter_Label.Visible = True
    End Sub

    Private Sub Ping_Tool_Start_Button_Click(sender As Object, e As EventArgs) Handles Ping_Tool_Start_Button.Click
        ' The columns are added only on the first start; later starts reuse them.
        If Ping_Tool_DataGridView.Columns.Count = 0 Then
            For Each column In {"Server", "Address", "Lost", "Minimum", "Maximum", "Average"}
                Ping_Tool_DataGridView.Columns.Add(column, column)
            Next
        End If
        ' Old rows are cleared, so the grid shows only the servers checked for this run.
        Ping_Tool_DataGridView.Rows.Clear()
        For Each server In Ping_Tool_CheckedListBox.CheckedItems
            ' The listed servers are pinged by their addresses; any other entry is taken as the
            ' address itself.
            Dim address As String = server.ToString
            Select Case address
                Case "Google DNS (Test)" : address = "8.8.8.8"
                Case "Cloudflare (DNS)" : address = "1.1.1.1"
                Case "OpenDNS (Cisco)" : address = "208.67.222.222"
                Case "Quad9 (DNS)" : address = "9.9.9.9"
            End Select
            ' Quotes are removed so the address stays one quoted argument, and -n 4 sends four
            ' echo requests. Each server is pinged in turn on this thread, so the grid fills only
            ' when every ping has finished.
            Dim output As String = RunWindowsCommand("ping -n 4 """ & address.Replace("""", "") & """")
            Ping_Tool_DataGridView.Rows.Add(server.ToString, address, PingToolValue(output, "Lost ="), PingToolValue(output, "Minimum ="), PingToolValue(output, "Maximum ="), PingToolValue(output, "Average ="))
        Next
    End Sub

    ''' <summary>
    ''' The value after a key of ping's English summary, up to the next comma or line end: "Average
    ''' = 12ms" gives "12ms", "Lost = 0 (0% loss)," gives "0 (0% loss)". Without replies ping prints
    ''' no times, and the value is "N/A".
    ''' </summary>
    Private Function PingToolValue(output As String, key As String) As String
        ' InStr is 1-based and returns 0 when the key is missing, which is the only case that
        ' gives "N/A".
        Dim chr As Integer = InStr(output, key)
        If chr = 0 Then Return "N/A"
        ' The 1-based position plus the key length, used as a 0-based index, lands one character
        ' past the "=", which skips its space. Example: "Average =" is 9 characters; if it starts
        ' at index 40, InStr gives 41, and Substring(50) begins at the value after the space at
        ' 49.
        Return output.Substring(chr + key.Length).Split(","c, ControlChars.Cr, ControlChars.Lf)(0)
    End Function

    '----------------------------------------------
    '-----LAUNCH TAB: FORCE GAME HIGH PRIORITY----
    '----------------------------------------------

    Private Sub Launch_Browse_Button2_Click(sender As Object, e As EventArgs) Handles Launch_Browse_Button2.Click
        ' Clearing FileName stops the previous choice from being preselected; the filter's empty
        ' description still limits the dialog to .exe files.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "|*.exe"
        Dim result As DialogResult = Me.OpenFileDialog1.ShowDialog()
        If result = DialogResult.OK Then
            Launch_TextBox2.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Launch_Force_Priority_Button_Click(sender As Object, e As EventArgs) Handles Launch_Force_Priority_Button.Click
        If Launch_TextBox2.Text = "" Then
            MsgBox("No game .exe selected.")
            Exit Sub
        End If
        If File.Exists(Launch_TextBox2.Text) = False Then
            MsgBox("Game path is incorrect could not find the game .exe.")
            Exit Sub
        End If
        ' The path is added as it stands, with no check for an entry that is already listed.
        Force_Game_Priority_ListBox.Items.Add(Launch_TextBox2.Text)
        ' Saving before the priority loop stores the list even if no game is running now.
        SaveSettingsSub()
        ' As in Timer1_Tick, the process name is the file name without its extension. Every listed
        ' game that is running now is raised; one that cannot be changed is skipped.
        For Each game In Force_Game_Priority_ListBox.Items
            ' GetProcessesByName returns an empty array when the game is not running, so that
            ' entry changes nothing.
            For Each p As Process In Process.GetProcessesByName(Path.GetFileNameWithoutExtension(game.ToString))
                Try
                    p.PriorityClass = ProcessPriorityClass.High
                Catch ex As Exception
                End Try
            Next
        Next
    End Sub

    Private Sub Launch_Remove_Force_Game_Button_Click(sender As Object, e As EventArgs) Handles Launch_Remove_Force_Game_Button.Click
        ' The list is saved after each removal so the stored list matches what is shown.
        Force_Game_Priority_ListBox.Items.Remove(Force_Game_Priority_ListBox.SelectedItem)
        SaveSettingsSub()
    End Sub

    '----------------------------------------------
    '-----LAUNCH TAB: GAME LAUNCHER 2----
    '----------------------------------------------

    ''' <summary>
    ''' Starts a launcher view: highlights its label, empties the list, and shows only the desktop
    ''' widget checkbox of that launcher (Nothing for All Games). The Roblox-only controls are hidden
    ''' again; the Roblox view shows them after this.
    ''' </summary>
    Private Sub ShowGL2View(selectedLabel As Label, widgetCheckBox As CheckBox)
        For Each viewLabel In {LaunchTab_Game_launching2_Tab_All_Games_Label, LaunchTab_Game_launching2_Tab_Steam_Label, LaunchTab_Game_launching2_Tab_EA_App_Label, LaunchTab_Game_launching2_Tab_Xbox_App_Label, LaunchTab_Game_launching2_Tab_Ubisoft_App_Label, LaunchTab_Game_launching2_Tab_Roblox_Label}
            ' Only the chosen view's label turns blue; all the others go back to white.
            viewLabel.ForeColor = If(viewLabel Is selectedLabel, Color.FromArgb(24, 128, 214), Color.White)
        Next
        For Each widget In {Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox, Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox, Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox, Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox, Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox}
            ' With Nothing passed for All Games, no checkbox matches, so every widget checkbox is
            ' hidden.
            widget.Visible = widget Is widgetCheckBox
        Next
        LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Visible = False
        AddRobloxGameToolStripMenuItem.Visible = False
        ' This resets the flag for every view; the All Games handler sets it to "True" again after
        ' this call.
        GL2AllGamesLabelSelected = "False"
        LaunchTab_Game_launching2_Tab_ListView.Items.Clear()
        ' The Xbox listing adds its icons to this same ImageList, so the list view can find them
        ' by PackageId.
        LaunchTab_Game_launching2_Tab_ListView.LargeImageList = ImageList
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_All_Games_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_All_Games_Label.Click
        ' ShowGL2View must run first because it clears the list; each Fill call after it only adds
        ' items.
        ShowGL2View(LaunchTab_Game_launching2_Tab_All_Games_Label, Nothing)
        GL2AllGamesLabelSelected = "True"
        FillSteamGames(LaunchTab_Game_launching2_Tab_ListView)
        FillEAAppGames(LaunchTab_Game_launching2_Tab_ListView)
        FillXboxAppGames(LaunchTab_Game_launching2_Tab_ListView, ImageList)
        FillUbisoftGames(LaunchTab_Game_launching2_Tab_ListView)
        FillRobloxGames(LaunchTab_Game_launching2_Tab_ListView)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_Steam_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_Steam_Label.Click
        ShowGL2View(LaunchTab_Game_launching2_Tab_Steam_Label, Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox)
        FillSteamGames(LaunchTab_Game_launching2_Tab_ListView)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_EA_App_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_EA_App_Label.Click
        ShowGL2View(LaunchTab_Game_launching2_Tab_EA_App_Label, Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox)
        FillEAAppGames(LaunchTab_Game_launching2_Tab_ListView)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_Xbox_App_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_Xbox_App_Label.Click
        ShowGL2View(LaunchTab_Game_launching2_Tab_Xbox_App_Label, Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox)
        FillXboxAppGames(LaunchTab_Game_launching2_Tab_ListView, ImageList)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_Ubisoft_App_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_Ubisoft_App_Label.Click
        ShowGL2View(LaunchTab_Game_launching2_Tab_Ubisoft_App_Label, Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox)
        FillUbisoftGames(LaunchTab_Game_launching2_Tab_ListView)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_Roblox_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_Roblox_Label.Click
        ShowGL2View(LaunchTab_Game_launching2_Tab_Roblox_Label, Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox)
        FillRobloxGames(LaunchTab_Game_launching2_Tab_ListView)
        LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Visible = True
        LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.BringToFront()
        AddRobloxGameToolStripMenuItem.Visible = True
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_ListView_ItemActivate(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_ListView.ItemActivate
        LaunchSelectedGame(LaunchTab_Game_launching2_Tab_ListView)
    End Sub

    Private Sub LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label_Click(sender As Object, e As EventArgs) Handles LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Click, AddRobloxGameToolStripMenuItem.Click
        GL2_Tab_Custom_Panel.Location = New Point(200, 150)
        GL2_Tab_Custom_Panel.Visible = True
    End Sub

    Private Sub GL2_Tab_Custom_Panel_Roblox_Game_ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.SelectedIndexChanged
        ' A game picked from the list fills in its name and its Roblox place ID.
        GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Text = GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Text
        ' A name that is not in this list leaves the ID box as it was, to be typed in by hand.
        Select Case GL2_Tab_Custom_Panel_Roblox_Game_ComboBox.Text
            Case "Pet Simulator 99" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "8737899170"
            Case "Brookhaven" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "4924922222"
            Case "Fisch" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "16732694052"
            Case "Volleyball Legends" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "73956553001240"
            Case "Sol's RNG" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "15532962292"
            Case "SpongeBob Tower Defense" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "14400549310"
            Case "Adopt Me" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "920587237"
            Case "PETS GO" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "18901165922"
            Case "Welcome to Bloxburg" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "185655149"
            Case "Bee Swarm Simulator" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "1537690962"
            Case "Blue Lock: Rivals" : GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "18668065416"
        End Select
    End Sub

    Private Sub GL2_Tab_Custom_Panel_Add_Button_Click(sender As Object, e As EventArgs) Handles GL2_Tab_Custom_Panel_Add_Button.Click
        If GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Text = "" Or GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text = "" Then
            MsgBox("Enter the game's name and its Roblox game ID, or pick a game from the list.")
            Exit Sub
        End If
        ' Saved as RobloxListViewList=name##tag; the tag is the address that starts Roblox in
        ' that game.
        LaunchTab_Game_launching2_Tab_RobloxListView.Items.Add(New ListViewItem(GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Text) With {
                .ImageKey = GL2_Tab_Custom_Panel_Roblox_Name_TextBox.Text,
                .Tag = "roblox://placeId=" & GL2_Tab_Custom_Panel_Roblox_ID_TextBox.Text
            })
        SaveSettingsSub()
        ' In the Roblox view the new game shows at once.
        If LaunchTab_Game_launching2_Tab_Roblox__AddGame_Label.Visible = True Then
            ' Clicking the Roblox view again clears the list and fills it once more, including the
            ' game just added.
            LaunchTab_Game_launching2_Tab_Roblox_Label_Click(LaunchTab_Game_launching2_Tab_Roblox_Label, Nothing)
        End If
    End Sub

    Private Sub GL2_Tab_Custom_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles GL2_Tab_Custom_Panel_Close_Label.Click
        GL2_Tab_Custom_Panel.Visible = False
    End Sub

    ''' <summary>
    ''' The Xbox app listing, shared by DesktopGL2XboxAppForm and the Game Launcher 2 tab: packaged
    ''' games found under HKEY_CLASSES_ROOT whose shell open entry runs GameLaunchHelper.exe, each
    ''' with its icon in images under its PackageId.
    ''' </summary>
    Public Sub FillXboxAppGames(list As ListView, images As ImageList)
        Dim Ownershipex_File As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot


        ' Every key under HKEY_CLASSES_ROOT is checked; only packaged apps with a Shell\open key
        ' get past the test below.
        For Each X In Ownershipex_File.GetSubKeyNames
            Dim Test2x = Ownershipex_File.OpenSubKey(X & "\Shell\open\")

            ' AndAlso is needed because each GetValue must be known to be non-Nothing before
            ' Contains is called on it.
            If Test2x IsNot Nothing AndAlso Test2x.GetValue("PackageId") IsNot Nothing AndAlso Test2x.GetValue("PackageRelativeExecutable") IsNot Nothing AndAlso Test2x.GetValue("PackageRelativeExecutable").contains("GameLaunchHelper.exe") Then

                Dim Test4x = Test2x.GetValue("PackageId")
                Dim Test4B = Test2x.GetValue("AppUserModelID")
                Dim TrimmedName As String = ""
                Dim toTrim As String = Test4B
                Dim start As String = "!"

                Try
                    ' The name is the text after "!" in the AppUserModelID: for "Pkg_abc!Game",
                    ' IndexOf gives 7, so the name starts at index 8 and is "Game". If there is no
                    ' "!", IndexOf gives -1 and the whole ID becomes the name. If the ID is
                    ' Nothing, the call throws and the package is skipped.
                    Dim startIndex As Integer = toTrim.IndexOf(start) + start.Length
                    Dim endIndex As Integer = toTrim.IndexOf(" ", startIndex)
                    TrimmedName = toTrim.Substring(startIndex)
                Catch ex As Exception
                    TrimmedName = Test4x
                    Continue For
                End Try

                Dim key As String = "ApplicationIcon"
                Dim PathSource As String
                Dim icoX2 As Object = Microsoft.Win32.Registry.GetValue("HKEY_CLASSES_ROOT\" & X & "\Application", key, Nothing)

                PathSource = icoX2


                Dim start2x As String = "Files/"
                Dim IconImageSource As String = ""
                Try
                    ' The icon path is the text between "Files/" and the next "}", with slashes
                    ' turned into backslashes and placed under the package's resources folder.
                    ' Example: "...Files/Assets/Logo.png}" gives "\Assets\Logo.png".
                    Dim startIndex As Integer = PathSource.IndexOf(start2x) + start2x.Length
                    Dim endIndex As Integer = PathSource.IndexOf("}", startIndex)
                    Dim IconImageSource2 As String
                    IconImageSource2 = "\" & PathSource.Substring(startIndex, endIndex - startIndex)
                    IconImageSource2 = IconImageSource2.Replace("/", "\")
                    IconImageSource = "C:\Program Files\WindowsApps\Resources\" & Test4x & IconImageSource2
                Catch ex As Exception
                    Try
                        ' If the value has no "Files/" and "}" to cut out, the raw registry value
                        ' is used. If there is no value at all, it is Nothing, and that sends the
                        ' package to the branch below.
                        IconImageSource = icoX2
                    Catch ex2 As Exception
                        Continue For
                    End Try
                    Exit Try
                End Try

                ' A package whose name is already listed is skipped by jumping to the end of the
                ' loop. Packages that share the name "App" are the exception: they are told apart
                ' by PackageId, so a different package with that name is still added.
                For Each itemX2 As ListViewItem In list.Items()
                    If itemX2.Text = TrimmedName Then
                        If itemX2.Text = "App" Then
                            If Not itemX2.ImageKey = Test4x Then
                                Exit For
                            End If
                        End If
                        GoTo SkipRestOfCode
                    End If
                Next
                If IconImageSource IsNot Nothing Then
                    Try
                        ' The image is added before the list item. If the icon file cannot be
                        ' loaded, the package is left out instead of being listed without a
                        ' picture.
                        images.Images.Add(Test4x, Image.FromFile(IconImageSource))

                        ' Add some items.

                        Dim item As ListViewItem = list.Items.Add(TrimmedName)

                        item.ImageKey = Test4x

                        ' The tag opens the app through the shell's apps folder by its
                        ' AppUserModelID.
                        item.Tag = "shell:appsfolder\" & Test4B
                    Catch ex2 As Exception
                        Exit Try
                    End Try
                Else
                    Try
                        ' A package with no icon path is listed only when the setting to show
                        ' non-detected games is checked.
                        If Settings_GL2_Show_Non_Detected_Games_CheckBox.Checked = True Then
                            Dim item As ListViewItem = list.Items.Add(TrimmedName)

                            item.ImageKey = Test4x

                            item.Tag = "shell:appsfolder\" & Test4B
                        End If
                    Catch ex2 As Exception
                        Exit Try
                    End Try
                End If

            End If
' The label sits at the end of the loop body, so the GoTo moves straight on to the next registry
' key.
SkipRestOfCode:
        Next

        Ownershipex_File.Close()
    End Sub

    '----------------------------------------------
    '-----TRAY MENU----
    '----------------------------------------------

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Game entries are the menu items made in code, so they have no Name. They are made again
        ' from the games list, newest on top as Form1_Load adds them, each by its .exe name, which
        ' ContextMenuStrip1_ItemClicked finds in the list.
        For Each item In ContextMenuStrip1.Items.Cast(Of ToolStripItem)().ToList()
            If item.Name = "" Then ContextMenuStrip1.Items.Remove(item)
        Next
        For Each game In Launch_Games_ListBox.Items
            ContextMenuStrip1.Items.Insert(0, New ToolStripMenuItem(Path.GetFileNameWithoutExtension(game.ToString)))
        Next
        ' The menu caption is taken from the Booster tab label, so both show the same Game Boost
        ' state.
        If Booster_Tab_Game_Boost_Mode_Button_Label.Text = "Game Boost Currently Off" Then
            Game_Boost_ToolStripMenuItem.Text = "Turn On Game Boost"
        Else
            Game_Boost_ToolStripMenuItem.Text = "Turn Off Game Boost"
        End If
    End Sub

End Class
