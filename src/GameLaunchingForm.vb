''' <summary>
''' Short "Launching …" notice shown by the game launcher widgets. It closes itself when
''' Close_Form_Timer ticks.
''' </summary>
Public Class GameLaunchingForm

    Private Sub GameLaunchingForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Close_Form_Timer.Start()
    End Sub

    Private Sub Close_Form_Timer_Tick(sender As Object, e As EventArgs) Handles Close_Form_Timer.Tick
        Close_Form_Timer.Stop()
        Me.Close()
    End Sub

End Class
