' Reports an exception that escapes the application by recording a crash event, showing its
' message in a crash reporter window, and keeping the application running.
Namespace My
    Partial Class MyApplication

        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException

            ' Any failure while sending the event is swallowed, so the crash window still appears.
            Try
                Analytics.SendEvent("Crash - " + CurrentTab + " - " + e.Exception.GetType.Name)
            Catch

            End Try

            Dim errorMessage As String = "Easy Gamer Utility error occurred: " + vbCrLf + e.Exception.Message
            Dim crashForm As New CrashReporterForm(errorMessage)
            crashForm.Show()

            e.ExitApplication = False
        End Sub

    End Class

End Namespace
