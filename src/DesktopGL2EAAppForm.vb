''' <summary>
''' Desktop widget listing the games installed by the EA app through FillEAAppGames,
''' the same listing as the Game Launcher 2 tab. Built like DesktopGL2XboxAppForm.
''' </summary>
Public Class DesktopGL2EAAppForm

    ''' <summary>
    ''' The form and its list share one dark colour so the list blends in. Opacity is Form1's track
    ''' bar value as a fraction: 75 gives 0.75.
    ''' </summary>
    Private Sub DesktopGL2EAAppForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        EAApp_ListView.BackColor = Color.FromArgb(21, 23, 30)
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100
        FillEAAppGames(EAApp_ListView)
    End Sub

    ''' <summary>
    ''' Every mouse event on the widget or its list sends the widget behind other windows, so it
    ''' stays at desktop level rather than coming forward.
    ''' </summary>
    Private Sub DesktopGL2EAAppForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2EAAppForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2EAAppForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Ending a resize also calls Form1.SaveSettingsSub, so the settings are written straight away.
    ''' </summary>
    Private Sub DesktopGL2EAAppForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' LaunchSelectedGame is given the whole list and works from its selected item; the widget then
    ''' drops back.
    ''' </summary>
    Private Sub EAApp_ListView_ItemActivate(sender As Object, e As EventArgs) Handles EAApp_ListView.ItemActivate
        LaunchSelectedGame(EAApp_ListView)
        Me.SendToBack()
    End Sub

    Private Sub EAApp_ListView_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles EAApp_ListView.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub EAApp_ListView_MouseHover(sender As Object, e As EventArgs) Handles EAApp_ListView.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub EAApp_ListView_MouseLeave(sender As Object, e As EventArgs) Handles EAApp_ListView.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Every key is marked handled, so the list does not act on key presses.
    ''' </summary>
    Private Sub EAApp_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles EAApp_ListView.KeyDown
        e.Handled = True
    End Sub
End Class
