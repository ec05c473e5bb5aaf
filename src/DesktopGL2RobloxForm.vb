''' <summary>
''' Desktop widget listing the Roblox games saved on the Game Launcher 2 tab through
''' FillRobloxGames. Built like DesktopGL2XboxAppForm.
''' </summary>
Public Class DesktopGL2RobloxForm

    ''' <summary>
    ''' The list takes the same dark colour as the form. A track bar value of 60 on Form1 gives an
    ''' opacity of 0.6, because the value is divided by 100.
    ''' </summary>
    Private Sub DesktopGL2RobloxForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Roblox_ListView.BackColor = Color.FromArgb(21, 23, 30)
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100
        FillRobloxGames(Roblox_ListView)
    End Sub

    ''' <summary>
    ''' The click, hover and leave handlers on the form and on the list all call SendToBack, keeping
    ''' the widget beneath other windows.
    ''' </summary>
    Private Sub DesktopGL2RobloxForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2RobloxForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2RobloxForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' After each resize the widget goes behind again, and Form1.SaveSettingsSub writes the
    ''' settings.
    ''' </summary>
    Private Sub DesktopGL2RobloxForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' The list is passed to LaunchSelectedGame, which starts the selected entry, and the widget
    ''' then returns to the back.
    ''' </summary>
    Private Sub Roblox_ListView_ItemActivate(sender As Object, e As EventArgs) Handles Roblox_ListView.ItemActivate
        LaunchSelectedGame(Roblox_ListView)
        Me.SendToBack()
    End Sub

    Private Sub Roblox_ListView_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Roblox_ListView.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub Roblox_ListView_MouseHover(sender As Object, e As EventArgs) Handles Roblox_ListView.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub Roblox_ListView_MouseLeave(sender As Object, e As EventArgs) Handles Roblox_ListView.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Setting Handled stops the list from processing any key.
    ''' </summary>
    Private Sub Roblox_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Roblox_ListView.KeyDown
        e.Handled = True
    End Sub
End Class
