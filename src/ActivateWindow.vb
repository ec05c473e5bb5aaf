''' <summary>
''' Runs the PRO activation window: two labels open vendor pages through explorer.exe, and the
''' button passes its entry to the main form's ActivatePro.
''' </summary>
Public Class ActivateWindow
    Private Sub Activate_OpenSite_Label_Click(sender As Object, e As EventArgs) Handles Activate_OpenSite_Label.Click
        Process.Start("explorer.exe", "https://vendor.example/downloads/easy-gamer-utility-pro/")
    End Sub

    ' The email is the one entered on the main window's Activate PRO page.
    Private Sub Settings_Tab_Activate_PRO_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Activate_PRO_Button.Click
        ' The second argument comes from this window's own TextBox1, so activation reads input
        ' from both forms.
        Form1.ActivatePro(Form1.Settings_Tab_Activate_PRO_Email_TextBox.Text, TextBox1.Text)
    End Sub

    Private Sub Activate_Contact_Us_Label_Click(sender As Object, e As EventArgs) Handles Activate_Contact_Us_Label.Click
        Process.Start("explorer.exe", "https://vendor.example/contact-us/")
    End Sub
End Class
