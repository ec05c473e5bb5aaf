''' <summary>
''' Desktop widget listing the games installed by Ubisoft Connect through FillUbisoftGames,
''' the same listing as the Game Launcher 2 tab. Built like DesktopGL2XboxAppForm.
''' </summary>
Public Class DesktopGL2UbisoftAppForm

    Private Sub DesktopGL2UbisoftAppForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Ubisoft_ListView.BackColor = Color.FromArgb(21, 23, 30)
        ' The track bar value is a percentage, so 85 gives an opacity of 0.85.
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100
        FillUbisoftGames(Ubisoft_ListView)
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Every mouse event sends the widget back so it stays behind other windows.
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2UbisoftAppForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Ubisoft_ListView_ItemActivate(sender As Object, e As EventArgs) Handles Ubisoft_ListView.ItemActivate
        ' The main window is shown only when Activate_Label is hidden and the booster is enabled.
        If Form1.Activate_Label.Visible = False Then
            If Form1.Settings_GL2_Enable_Game_Booster_CheckBox.Checked = True Then
                Form1.Show()
                Form1.WindowState = FormWindowState.Normal
                Form1.ShowInTaskbar = True
            End If
        End If
        ' MultiSelect is off, so item 0 is the activated entry.
        GameLaunchingForm.Game_Launching_Message_Label.Text = "Launching " & Ubisoft_ListView.SelectedItems.Item(0).Text
        GameLaunchingForm.Show()
        Dim selectedItemX = Ubisoft_ListView.SelectedItems.Item(0)
        Try
            Process.Start(selectedItemX.Tag)
        Catch ex As Exception
            MsgBox("Sorry for some reason " & selectedItemX.Tag & " could not be launched.")
        End Try
        Ubisoft_ListView.SelectedItems.Clear()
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

    Private Sub Ubisoft_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Ubisoft_ListView.KeyDown
        e.Handled = True
    End Sub
End Class
