Public Class WebTests
    Inherits ProgramTest

    <Fact>
    Public Sub MyIPFillsBothBoxesFromTheWebStandInOrSaysSorry()
        Web.Serve()
        Dim main As MYIP_Basic.App_main = Agreed()
        UI.Click(main, "MY IP")
        Assert.Equal("127.0.0.1", main.TextBox1.Text)
        ' The expected host name comes from resolving the loopback address at run time, not from
        ' fixed text.
        Assert.Equal(Net.Dns.GetHostEntry("127.0.0.1").HostName, main.TextBox3.Text)
        Web.StopServing()
        Dim messages As New List(Of String)
        UI.Answering(Sub() UI.Click(main, "MY IP"), UI.Reply(DialogResult.OK, messages))
        Assert.Equal("Sorry an error has occured", messages.Single())
    End Sub

    <Fact>
    Public Sub ConnectionIsAvailableOnlyWhileTheSiteAnswers()
        ' The main window opens before the server starts, so availability is decided each time
        ' IsConnectionAvailable is called.
        Dim main As MYIP_Basic.App_main = Agreed()
        Web.Serve()
        Assert.True(main.IsConnectionAvailable())
        Web.StopServing()
        Assert.False(main.IsConnectionAvailable())
    End Sub

    <Fact>
    Public Sub MainUpdateCheckTellsANewerVersionFromTheSame()
        Dim main As MYIP_Basic.App_main = Agreed()
        Dim messages As New List(Of String)
        Web.Serve("4.0.0.0")
        UI.Answering(Sub() UI.Click(main, "Update"), UI.Reply(DialogResult.OK, messages))
        Web.Serve("4.0.0.1")
        UI.Answering(Sub() UI.Click(main, "Update"), UI.Reply(DialogResult.No, messages))
        Web.StopServing()
        UI.Answering(Sub() UI.Click(main, "Update"), UI.Reply(DialogResult.OK, messages))
        Assert.Equal("There is no new version available!", messages(0))
        Assert.StartsWith("There is a new verison available.", messages(1))
        Assert.StartsWith("Sorry an error has occured", messages(2))
    End Sub

    <Fact>
    Public Sub AboutUpdateComparesVersionsAsNumbersOrSaysSorry()
        Agreed()
        Dim about As MYIP_Basic.App_About = MyProject.Forms.App_About
        about.Show()
        Dim messages As New List(Of String)
        Web.Serve("10.0.0.0")
        UI.Answering(Sub() UI.Click(about, "Update"), UI.Reply(DialogResult.No, messages))
        Web.StopServing()
        UI.Answering(Sub() UI.Click(about, "Update"), UI.Reply(DialogResult.OK, messages))
        Assert.StartsWith("There is a new verison available.", messages(0))
        Assert.StartsWith("Sorry an error has occured", messages(1))
    End Sub

    <Fact>
    Public Sub LookupReturnsThePageForTheAddressInTheIPBoxOrSaysSorry()
        Web.Serve()
        Dim main As MYIP_Basic.App_main = Agreed()
        main.TextBox1.Text = "127.0.0.1"
        UI.Follow(main, "Lookup")
        Dim lookup As MYIP_Basic.App_Lookup = MyProject.Forms.App_Lookup
        Assert.True(lookup.Visible)
        Assert.False(main.Enabled)
        ' Lookup is called directly, and its page must contain the host name found for the address
        ' in TextBox1.
        Assert.Contains("Host name: " & Net.Dns.GetHostEntry("127.0.0.1").HostName, lookup.Lookup())
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".htm")
        IO.File.WriteAllText(file, "old page")
        ' Overwriting the existing .htm file needs the Yes answer after the file dialog.
        UI.Answering(Sub() UI.Click(lookup, "Save"), UI.Enter(file), UI.Reply(DialogResult.Yes, New List(Of String)))
        Assert.Equal(lookup.WebBrowser1.DocumentText, IO.File.ReadAllText(file))
        UI.Click(lookup, "Done")
        Assert.True(main.Enabled)
        Web.StopServing()
        Dim messages As New List(Of String)
        ' The failed lookup still leaves the lookup window to close, so Done on it is what
        ' re-enables main.
        UI.Answering(Sub() UI.Follow(main, "Lookup"), UI.Reply(DialogResult.OK, messages))
        Assert.StartsWith("Sorry an error has occured", messages.Single())
        UI.Click(MyProject.Forms.App_Lookup, "Done")
        Assert.True(main.Enabled)
    End Sub
End Class
