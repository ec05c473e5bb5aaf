Option Explicit On
Imports System.Security.Permissions
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Net.WebClient
Imports System.Deployment.Application
Imports System.Windows.Input

''' <summary>
''' Widget listing packaged games found under HKEY_CLASSES_ROOT whose shell open entry runs
''' GameLaunchHelper.exe; other packaged apps are ignored.
''' </summary>
Public Class DesktopGL2XboxAppForm


    Private Sub DesktopGL2XboxAppForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = Color.FromArgb(21, 23, 30)
        Xbox_ListView.BackColor = Color.FromArgb(21, 23, 30)
        ' The track bar value is a percentage, so 85 gives an opacity of 0.85.
        Me.Opacity = Form1.Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

        Xbox_ListView.LargeImageList = Xbox_ImageList
        Dim Ownershipex_File As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.ClassesRoot


        For Each X In Ownershipex_File.GetSubKeyNames
            Dim Test2x = Ownershipex_File.OpenSubKey(X & "\Shell\open\")

            If Test2x IsNot Nothing AndAlso Test2x.GetValue("PackageId") IsNot Nothing AndAlso Test2x.GetValue("PackageRelativeExecutable") IsNot Nothing AndAlso Test2x.GetValue("PackageRelativeExecutable").contains("GameLaunchHelper.exe") Then

                Dim Test4x = Test2x.GetValue("PackageId")
                Dim Test4B = Test2x.GetValue("AppUserModelID")
                Dim TrimmedName As String = ""
                Dim toTrim As String = Test4B
                Dim start As String = "!"

                Try
                    ' The display name is the text after "!" in AppUserModelID, so "Pkg_abc!Game"
                    ' gives "Game". With no "!", IndexOf gives -1 and the whole ID is kept. A
                    ' missing AppUserModelID throws, and the key is skipped.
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
                    ' turned into backslashes. For example, "...Files/Assets/Logo.png}" becomes
                    ' "\Assets\Logo.png" under the package's resources folder.
                    Dim startIndex As Integer = PathSource.IndexOf(start2x) + start2x.Length
                    Dim endIndex As Integer = PathSource.IndexOf("}", startIndex)
                    Dim IconImageSource2 As String
                    IconImageSource2 = "\" & PathSource.Substring(startIndex, endIndex - startIndex)
                    IconImageSource2 = IconImageSource2.Replace("/", "\")
                    IconImageSource = "C:\Program Files\WindowsApps\Resources\" & Test4x & IconImageSource2
                Catch ex As Exception
                    Try
                        ' Without a "}", Substring throws and the raw ApplicationIcon value is
                        ' used instead; this is Nothing when the value is absent.
                        IconImageSource = icoX2
                    Catch ex2 As Exception
                        Continue For
                    End Try
                    Exit Try
                End Try

                ' An entry whose name is already listed is skipped. The exception is the name
                ' "App", which is only skipped when the existing item has the same PackageId.
                For Each itemX2 As ListViewItem In Xbox_ListView.Items()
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
                        ' The image is added before the item, so an icon file that fails to load
                        ' leaves the game out of the list.
                        Xbox_ImageList.Images.Add(Test4x, Image.FromFile(IconImageSource))

                        ' Add some items.

                        Dim item As ListViewItem = Xbox_ListView.Items.Add(TrimmedName)

                        item.ImageKey = Test4x

                        ' Process.Start opens this shell:appsfolder path, which launches the
                        ' package by its AppUserModelID.
                        item.Tag = "shell:appsfolder\" & Test4B
                    Catch ex2 As Exception
                        Exit Try
                    End Try
                Else
                    Try
                        ' Games without an icon path are listed only when this setting is checked.
                        If Form1.Settings_GL2_Show_Non_Detected_Games_CheckBox.Checked = True Then
                            Dim item As ListViewItem = Xbox_ListView.Items.Add(TrimmedName)

                            item.ImageKey = Test4x

                            item.Tag = "shell:appsfolder\" & Test4B
                        End If
                    Catch ex2 As Exception
                        Exit Try
                    End Try
                End If

            End If
SkipRestOfCode:
        Next

        Ownershipex_File.Close()
    End Sub
    Private Sub DesktopGL2XboxAppForm_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Every mouse event sends the widget back so it stays behind other windows.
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
        ' The main window is shown only when Activate_Label is hidden and the booster is enabled.
        If Form1.Activate_Label.Visible = False Then
            If Form1.Settings_GL2_Enable_Game_Booster_CheckBox.Checked = True Then
                Form1.Show()
                Form1.WindowState = FormWindowState.Normal
                Form1.ShowInTaskbar = True
            End If
        End If
        ' MultiSelect is off, so item 0 is the activated entry.
        GameLaunchingForm.Game_Launching_Message_Label.Text = "Launching " & Xbox_ListView.SelectedItems.Item(0).Text
        GameLaunchingForm.Show()
        Dim selectedItemX = Xbox_ListView.SelectedItems.Item(0)
        Try
            Process.Start(selectedItemX.Tag)
        Catch ex As Exception
            MsgBox("Sorry for some reason " & selectedItemX.Tag & " could not be launched.")
        End Try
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
        e.Handled = True
    End Sub

    Private Sub Xbox_ListView_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Xbox_ListView.SelectedIndexChanged
    End Sub
End Class
