' Shows the Xbox app games as large-icon items in a list view, on a window that sends itself
' behind other windows on mouse and resize events. On load, the window takes its opacity from a
' trackbar on Form1 and asks Form1 to fill the list and its image list. Activating an item shows
' GameLaunchingForm and then starts the target stored in the item's Tag; depending on Form1's
' state, it also restores Form1.
Option Explicit On
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Net.WebClient
Imports System.Deployment.Application
Imports System.Windows.Input

Public Class DesktopGL2XboxAppForm


    Private Sub DesktopGL2XboxAppForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Xbox_ListView.BackColor = Color.FromArgb(21, 23, 30)
        ' The trackbar value is a percentage, so a value of 80 gives an opacity of 0.8.
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

        Xbox_ListView.LargeImageList = Xbox_ImageList
        Form1.FillXboxAppGames(Xbox_ListView, Xbox_ImageList)
    End Sub
    Private Sub DesktopGL2XboxAppForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2XboxAppForm_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2XboxAppForm_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
        Me.SendToBack()
    End Sub

    Private Sub DesktopGL2XboxAppForm_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        Me.SendToBack()
        Form1.SaveSettingsSub()
    End Sub

    Private Sub Xbox_ListView_ItemActivate(sender As Object, e As EventArgs) Handles Xbox_ListView.ItemActivate
        ' Form1 is shown, restored and put on the taskbar only when its Activate_Label is hidden
        ' and the game booster box is checked.
        If Form1.Activate_Label.Visible = False Then
            If Form1.Settings_GL2_Enable_Game_Booster_CheckBox.Checked = True Then
                Form1.Show()
                Form1.WindowState = FormWindowState.Normal
                Form1.ShowInTaskbar = True
            End If
        End If
        GameLaunchingForm.Game_Launching_Message_Label.Text = "Launching " & Xbox_ListView.SelectedItems.Item(0).Text
        GameLaunchingForm.Show()
        Dim selectedItemX = Xbox_ListView.SelectedItems.Item(0)
        Try
            ' The Tag holds the launch target; if Process.Start throws, a message box names that
            ' Tag and the error goes no further.
            Process.Start(selectedItemX.Tag)
        Catch ex As Exception
            MsgBox("Sorry for some reason " & selectedItemX.Tag & " could not be launched.")
        End Try
        ' Leaves no item highlighted after the launch attempt.
        Xbox_ListView.SelectedItems.Clear()
        Me.SendToBack()
    End Sub


    Private Sub Xbox_ListView_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Xbox_ListView.MouseClick
        Me.SendToBack()
    End Sub

    Private Sub Xbox_ListView_MouseHover(sender As Object, e As EventArgs) Handles Xbox_ListView.MouseHover
        Me.SendToBack()
    End Sub

    Private Sub Xbox_ListView_MouseLeave(sender As Object, e As EventArgs) Handles Xbox_ListView.MouseLeave
        Me.SendToBack()
    End Sub

    Private Sub Xbox_ListView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Xbox_ListView.KeyDown
        ' Every key press is flagged as handled, whatever the key, and nothing else is done.
        e.Handled = True
    End Sub

    Private Sub Xbox_ListView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Xbox_ListView.SelectedIndexChanged
    End Sub
End Class
