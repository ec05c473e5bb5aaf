' Five click handlers keep a set of desktop widget forms in step with their settings checkboxes,
' and one trackbar sets the widgets' opacity. Every handler follows the same order. First it opens
' the widget if the box is checked, then it closes it if the box is unchecked, then it persists
' the state through SaveSettingsSub. The handlers share the counter GL2WidgetsCurrentlyEnabled.
' While Activate_Label is visible, that counter limits how many widgets can open and leads to the
' Pricing form once the limit is hit.
Imports System
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.Management

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows or closes the Steam widget to match its checkbox and keeps GL2WidgetsCurrentlyEnabled
    ''' equal to the number of widgets this code has opened.
    ''' </summary>
    Private Sub Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox_Click(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Click
        ' While Activate_Label is visible, a widget opens only if fewer than three are counted, so
        ' the counter stops at 3 on this path.
        If Activate_Label.Visible = True Then
            ' The counter is checked before it is incremented. With a count of 2, a checked click
            ' shows this widget and raises the count to 3.
            If GL2WidgetsCurrentlyEnabled <= 2 And Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Checked = True Then
                DesktopGL2SteamForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

            ' This runs after the possible increment, so the widget just opened is already visible
            ' here and Pricing stays closed. For example, a count of 2 becomes 3 with the form
            ' visible, so nothing more happens. A count of 3 leaves the form hidden, so Pricing
            ' opens.
            If GL2WidgetsCurrentlyEnabled >= 3 Then

                If DesktopGL2SteamForm.Visible = False Then
                    ' Tab 0 is selected before Show so that Pricing opens on its first tab every
                    ' time.
                    Pricing.TabControl1.SelectedIndex = 0

                    'Removed for Microsoft Store Build
                    If Not IsMSStoreBuild = True Then
                        Pricing.Show()
                    End If


                End If

            End If

        End If

        ' With Activate_Label hidden there is no limit, and each checked click opens the widget
        ' and increments the counter.
        If Activate_Label.Visible = False Then

            If Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Checked = True Then
                DesktopGL2SteamForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

        End If

        ' Closing is tied to the form's visibility, so the counter drops only for a widget that
        ' was actually showing and never goes below the number of open widgets.
        If Settings_GL2_Enable_DesktopGL2SteamForm_CheckBox.Checked = False Then

            If DesktopGL2SteamForm.Visible = True Then
                DesktopGL2SteamForm.Close()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled - 1
            End If

        End If
        ' The save runs on every click, whether the widget opened, closed or was blocked, so the
        ' stored checkbox state follows the click.
        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Applies the same open, limit and close sequence as the Steam handler to the EA app widget,
    ''' using the same shared counter.
    ''' </summary>
    Private Sub Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox_Click(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Click
        If Activate_Label.Visible = True Then

            If GL2WidgetsCurrentlyEnabled <= 2 And Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Checked = True Then
                DesktopGL2EAAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

            If GL2WidgetsCurrentlyEnabled >= 3 Then

                If DesktopGL2EAAppForm.Visible = False Then
                    Pricing.TabControl1.SelectedIndex = 0

                    'Removed for Microsoft Store Build
                    If Not IsMSStoreBuild = True Then
                        Pricing.Show()
                    End If

                End If

            End If

        End If

        If Activate_Label.Visible = False Then

            If Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Checked = True Then
                DesktopGL2EAAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

        End If

        ' Unchecking closes the EA widget only if it is visible, and only then frees one slot in
        ' the shared count.
        If Settings_GL2_Enable_DesktopGL2EAAppForm_CheckBox.Checked = False Then

            If DesktopGL2EAAppForm.Visible = True Then
                DesktopGL2EAAppForm.Close()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled - 1
            End If

        End If
        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Applies the same sequence to the Xbox app widget. Its slot counts toward the same limit of
    ''' three as the other widgets.
    ''' </summary>
    Private Sub Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox_Click(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Click
        If Activate_Label.Visible = True Then
            If GL2WidgetsCurrentlyEnabled <= 2 And Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Checked = True Then
                DesktopGL2XboxAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

            If GL2WidgetsCurrentlyEnabled >= 3 Then

                If DesktopGL2XboxAppForm.Visible = False Then
                    Pricing.TabControl1.SelectedIndex = 0

                    'Removed for Microsoft Store Build
                    If Not IsMSStoreBuild = True Then
                        Pricing.Show()
                    End If


                End If

            End If

        End If

        If Activate_Label.Visible = False Then

            If Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Checked = True Then
                DesktopGL2XboxAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

        End If

        ' Unchecking closes the Xbox widget only if it is showing, then decrements the count.
        If Settings_GL2_Enable_DesktopGL2XboxAppForm_CheckBox.Checked = False Then

            If DesktopGL2XboxAppForm.Visible = True Then
                DesktopGL2XboxAppForm.Close()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled - 1
            End If

        End If

        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Applies the same sequence to the Ubisoft app widget.
    ''' </summary>
    Private Sub Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox_Click(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Click
        If Activate_Label.Visible = True Then
            If GL2WidgetsCurrentlyEnabled <= 2 And Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Checked = True Then
                DesktopGL2UbisoftAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

            If GL2WidgetsCurrentlyEnabled >= 3 Then

                If DesktopGL2UbisoftAppForm.Visible = False Then
                    Pricing.TabControl1.SelectedIndex = 0

                    'Removed for Microsoft Store Build
                    If Not IsMSStoreBuild = True Then
                        Pricing.Show()
                    End If


                End If

            End If

        End If

        If Activate_Label.Visible = False Then
            If Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Checked = True Then
                DesktopGL2UbisoftAppForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

        End If

        ' Unchecking closes the Ubisoft widget only if it is visible, which frees one slot in the
        ' shared count.
        If Settings_GL2_Enable_DesktopGL2UbisoftAppForm_CheckBox.Checked = False Then

            If DesktopGL2UbisoftAppForm.Visible = True Then
                DesktopGL2UbisoftAppForm.Close()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled - 1
            End If

        End If

        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Applies the same sequence to the Roblox widget, which draws on the same counter as the other
    ''' four.
    ''' </summary>
    Private Sub Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox_Click(sender As Object, e As EventArgs) Handles Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Click

        If Activate_Label.Visible = True Then
            If GL2WidgetsCurrentlyEnabled <= 2 And Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Checked = True Then
                DesktopGL2RobloxForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

            If GL2WidgetsCurrentlyEnabled >= 3 Then

                If DesktopGL2RobloxForm.Visible = False Then
                    Pricing.TabControl1.SelectedIndex = 0

                    'Removed for Microsoft Store Build
                    If Not IsMSStoreBuild = True Then
                        Pricing.Show()
                    End If


                End If

            End If

        End If

        If Activate_Label.Visible = False Then
            If Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Checked = True Then
                DesktopGL2RobloxForm.Show()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled + 1
            End If

        End If

        ' Unchecking closes the Roblox widget only if it is visible, which keeps the counter
        ' matched to the widgets on screen.
        If Settings_GL2_Enable_DesktopGL2RobloxForm_CheckBox.Checked = False Then

            If DesktopGL2RobloxForm.Visible = True Then
                DesktopGL2RobloxForm.Close()
                GL2WidgetsCurrentlyEnabled = GL2WidgetsCurrentlyEnabled - 1
            End If

        End If

        SaveSettingsSub()
    End Sub

    ''' <summary>
    ''' Converts the trackbar value to a Form.Opacity fraction, so a value of 75 gives 0.75. The
    ''' change applies live to the Steam, EA app, Xbox app and Ubisoft app widgets.
    ''' </summary>
    Private Sub Settings_GL2_DesktopGL2Forms_Opacity_TrackBar_ValueChanged(sender As Object, e As EventArgs) Handles Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.ValueChanged

        DesktopGL2SteamForm.Opacity = Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

        DesktopGL2EAAppForm.Opacity = Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

        DesktopGL2XboxAppForm.Opacity = Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

        DesktopGL2UbisoftAppForm.Opacity = Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.Value / 100

    End Sub

    ''' <summary>
    ''' Saving happens when the mouse button is released, not on each ValueChanged, so dragging the
    ''' trackbar writes the settings once at the end instead of once per step.
    ''' </summary>
    Private Sub Settings_GL2_DesktopGL2Forms_Opacity_TrackBar_MouseUp(sender As Object, e As MouseEventArgs) Handles Settings_GL2_DesktopGL2Forms_Opacity_TrackBar.MouseUp
        SaveSettingsSub()
    End Sub

End Class
