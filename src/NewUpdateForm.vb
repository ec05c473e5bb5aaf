''' <summary>
''' Update prompt shown when a newer version is available. Form1_Load fills in the version and the
''' change notes before the form is shown.
''' </summary>
Public Class NewUpdateForm

    Private Sub NewUpdateForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Once shown, opening from the tray skips this prompt and falls through to the ad.
        NewUpdateFormShown = "True"
    End Sub

    Private Sub Download_Update_Button_Click(sender As Object, e As EventArgs) Handles Download_Update_Button.Click
        ' Same hand-over as Timer_Task_Tick: the main form hides and UpdatingForm downloads and
        ' installs the update.
        UpdatingForm.EGU_Run_Auto_Update_Label.Text = "True"
        Form1.Hide()
        UpdatingForm.Show()
        UpdatingForm.BringToFront()
        Me.Close()
    End Sub

    Private Sub Close_Form_Button_Click(sender As Object, e As EventArgs) Handles Close_Form_Button.Click
        Me.Close()
    End Sub

End Class
