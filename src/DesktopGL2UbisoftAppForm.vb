''' <summary>
''' Desktop widget listing the games installed by Ubisoft Connect through FillUbisoftGames,
''' the same listing as the Game Launcher 2 tab. Built like DesktopGL2XboxAppForm.
''' </summary>
Public Class DesktopGL2UbisoftAppForm

    ''' <summary>
    ''' The list gets the form's dark colour so it blends in. Opacity is the percentage on Form1's
    ''' track bar divided by 100: 80 becomes 0.8. Filling the list comes last.
    ''' </summary>
    Private Sub DesktopGL2UbisoftAppForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Ubisoft_ListView.BackColor = Color.FromArgb(21, 23, 30)
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100
        FillUbisoftGames(Ubisoft_ListView)
    End Sub

    ''' <summary>
    ''' Each mouse click, hover and leave here and on the list sends the widget back, so other
    ''' windows stay in front of it.
    ''' </summary>
    Private Sub DesktopGL2UbisoftAppForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' A finished resize sends the widget back and calls Form1.SaveSettingsSub to write the
    ''' settings.
    ''' </summary>
    Private Sub DesktopGL2UbisoftAppForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Activation hands the list to LaunchSelectedGame, which works from the selected item, and the
    ''' widget then goes behind.
    ''' </summary>
    Private Sub Ubisoft_ListView_ItemActivate(sender As Object, e As EventArgs) Handles Ubisoft_ListView.ItemActivate
        LaunchSelectedGame(Ubisoft_ListView)
        Me.SendToBack()
    End Sub

    Private Sub Ubisoft_ListView_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Ubisoft_ListView.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub Ubisoft_ListView_MouseHover(sender As Object, e As EventArgs) Handles Ubisoft_ListView.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub Ubisoft_ListView_MouseLeave(sender As Object, e As EventArgs) Handles Ubisoft_ListView.MouseLeave
        Me.SendToBack()
    End Sub

    ''' <summary>
    ''' Marking each key handled keeps the list from reacting to the keyboard.
    ''' </summary>
    Private Sub Ubisoft_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Ubisoft_ListView.KeyDown
        e.Handled = True
    End Sub
End Class
