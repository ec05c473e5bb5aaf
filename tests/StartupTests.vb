Public Class StartupTests

    <Fact>
    Public Sub Program_starts_and_writes_its_config()
        Dim form = MainForm()
        Assert.True(WaitFor(Function() File.Exists(Path.Combine(AppFolder, "config.txt"))))
        ' The licence server is never reached here, so the program stays the free edition.
        Assert.True(Ui(Function() form.Activate_Label.Visible))
    End Sub

    <Fact>
    Public Sub Web_addresses_open_through_the_explorer_stand_in()
        Ui(Sub()
               Dim window As New ActivateWindow()
               ClickOn(window.Activate_OpenSite_Label)
           End Sub)
        Assert.True(WaitFor(Function() StubLog().Contains("https://vendor.example/downloads/easy-gamer-utility-pro/")))
    End Sub

End Class
