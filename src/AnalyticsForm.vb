Imports System.IO

Public Class AnalyticsForm
    Private Sub Pricing_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        ' Client coordinates of the press; presses on child controls don't reach the form, so
        ' dragging starts only from its background.
        startPoint = e.Location
    End Sub
    Private Sub Pricing_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove

        If e.Button = MouseButtons.Left Then
            ' Moves the form by the cursor's offset from the press point, e.g. pressed at
            ' (100,20), now at (110,25): form shifts 10 right, 5 down.
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If

    End Sub

    Dim startPoint As Point

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Specify where to store your analytics consent settings
        Dim baseDir As String = Path.Combine(
    Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
    "ValdaNix\Easy Gamer Utility"
)

        If Not Directory.Exists(baseDir) Then
            Directory.CreateDirectory(baseDir)
        End If

        ' Write a file called "analytics-consent.txt" that has the text "DISABLED" saved in it
        Dim analyticsFile As String = Path.Combine(baseDir, "analytics-consent.txt")
        ' Overwrites any earlier choice; the enable handler writes the same file with "ENABLED".
        File.WriteAllText(analyticsFile, "DISABLED")

        ' Set before saving so the stored settings carry this choice.
        Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = False
        Form1.SaveSettingsSub()
        Me.Close()
    End Sub

    Private Sub Enable_Analytics_Button_Click(sender As Object, e As EventArgs) Handles Enable_Analytics_Button.Click
        ' Specify where to store your analytics consent settings
        Dim baseDir As String = Path.Combine(
    Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData),
    "ValdaNix\Easy Gamer Utility"
)

        If Not Directory.Exists(baseDir) Then
            Directory.CreateDirectory(baseDir)
        End If

        ' Write a file called "analytics-consent.txt" that has the text "ENABLED" saved in it
        Dim analyticsFile As String = Path.Combine(baseDir, "analytics-consent.txt")
        File.WriteAllText(analyticsFile, "ENABLED")

        Form1.Settings_Share_Usage_Analytics_CheckBox.Checked = True
        Form1.SaveSettingsSub()
        Me.Close()
    End Sub

    Private Sub Close_Label_Click(sender As Object, e As EventArgs) Handles Close_Label.Click
        Me.Close()
    End Sub
End Class
