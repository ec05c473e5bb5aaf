Imports System.Net.Http

''' <summary>
''' Sends usage events to the maker's analytics address. An event goes out only while
''' Settings_Share_Usage_Analytics_CheckBox is ticked on a main window that already exists, so
''' nothing is sent without consent or before Form1 is made (e.g. a crash during start-up).
''' Sending runs in the background; it never waits, and its errors are ignored.
''' </summary>
Public Module Analytics

    Private Const AnalyticsAddress As String = "https://vendor.example/wp-json/egu/v1/analytics"

    ' The number of events handed to the sender since start.
    Public EventsSent As Integer = 0

    Public Sub SendEvent(name As String)
        Try
            ' The field is read instead of Form1 itself, which would make a main window.
            Dim mainForm As Form1 = My.Forms.m_Form1
            If mainForm Is Nothing OrElse Not mainForm.Settings_Share_Usage_Analytics_CheckBox.Checked Then Exit Sub
            EventsSent += 1
            Task.Run(Async Function()
                         Try
                             Using client As New HttpClient()
                                 client.Timeout = TimeSpan.FromSeconds(15)
                                 Using content As New FormUrlEncodedContent(New Dictionary(Of String, String) From {{"event", name}})
                                     Await client.PostAsync(AnalyticsAddress, content)
                                 End Using
                             End Using
                         Catch ex As Exception
                         End Try
                     End Function)
        Catch ex As Exception
        End Try
    End Sub

End Module
