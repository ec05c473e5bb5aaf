''' <summary>
''' Shown by the unhandled-exception handler in My/MyApplication.vb with the error text. The
''' program keeps running, so closing this window only dismisses the report.
''' </summary>
Public Class CrashReporterForm

    Public Sub New(errorMessage As String)
        InitializeComponent()
        Error_Message_TextBox.Text = errorMessage
    End Sub

    Private Sub Close_Form_Button_Click(sender As Object, e As EventArgs) Handles Close_Form_Button.Click
        Me.Close()
    End Sub

End Class
