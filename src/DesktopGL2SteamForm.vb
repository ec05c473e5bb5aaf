''' <summary>
''' Desktop widget listing the installed Steam games through FillSteamGames,
''' the same listing as the Game Launcher 2 tab. Built like DesktopGL2XboxAppForm.
''' </summary>
Public Class DesktopGL2SteamForm

    ''' <summary>
    ''' Form and list get one dark colour. Form1's track bar value over 100 sets the opacity, so 90
    ''' gives 0.9. FillSteamGames then fills the list.
    ''' </summary>
    Private Sub DesktopGL2SteamForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Steam_ListView.BackColor = Color.FromArgb(21, 23, 30)
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100
        FillSteamGames(Steam_ListView)
    End Sub

    ''' <summary>
    ''' Any click, hover or leave on the widget or its list puts it behind other windows, so it acts
    ''' as a desktop widget.
    ''' </summary>
    Private Sub DesktopGL2SteamForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2SteamForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2SteamForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Once a resize ends, Form1.SaveSettingsSub is called to write the settings.
    ''' </summary>
    Private Sub DesktopGL2SteamForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' The selected item is launched through LaunchSelectedGame with this list, and then the widget
    ''' moves back behind.
    ''' </summary>
    Private Sub Steam_ListView_ItemActivate(sender As Object, e As EventArgs) Handles Steam_ListView.ItemActivate
        LaunchSelectedGame(Steam_ListView)
        Me.SendToBack()
    End Sub

    Private Sub Steam_ListView_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Steam_ListView.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub Steam_ListView_MouseHover(sender As Object, e As EventArgs) Handles Steam_ListView.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub Steam_ListView_MouseLeave(sender As Object, e As EventArgs) Handles Steam_ListView.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' All key presses are marked handled, so the list ignores them.
    ''' </summary>
    Private Sub Steam_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Steam_ListView.KeyDown
        e.Handled = True
    End Sub
End Class
