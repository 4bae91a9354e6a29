''' <summary>
''' Drives the main window through its controls and checks the connection label, the network list,
''' the name and address boxes, tray hiding and the About window. Each test gets its window from
''' Agreed, and only the first adds a HostsMapping. Dialogs that a click opens are answered by the
''' helpers passed to UI.Answering.
''' </summary>
Public Class MainTests
    Inherits ProgramTest

    <Fact>
    Public Sub ConnectionIsOnAndTheNetworkIsListedWhenGoogleAnswers()
        Using New HostsMapping("127.0.0.1 localhost www.google.com" & vbLf & "127.0.0.2 testbox # a test computer" & vbLf)
            Dim main As MYIP_Basic.App_main = Agreed()
            Assert.Equal("Connection is ON", main.LabelItem1.Text)
            Assert.Equal({"localhost", "www.google.com", "testbox"}, main.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            main.ListView1.Items(2).Selected = True
            ' Lets the queued selection change be handled before the boxes are read.
            Application.DoEvents()
            Assert.Equal("testbox", main.TextBox1.Text)
            Assert.Equal("127.0.0.2", main.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionIsOffAndNothingIsListedWithoutAnAnswer()
        Dim main As MYIP_Basic.App_main = Agreed()
        Assert.Equal("Connection is OFF", main.LabelItem1.Text)
        Assert.Empty(main.ListView1.Items)
    End Sub

    <Fact>
    Public Sub WebsiteIPShowsTheFirstAddressOrSaysSorry()
        Dim main As MYIP_Basic.App_main = Agreed()
        UI.Answering(Sub() UI.Click(main, "Get Website IP"), UI.Enter("localhost"))
        ' Here TextBox1 gets the address and TextBox3 the name, the reverse of the list selection
        ' test above.
        Assert.Equal("127.0.0.1", main.TextBox1.Text)
        Assert.Equal("localhost", main.TextBox3.Text)
        Dim messages As New List(Of String)
        ' Names under .invalid are reserved never to resolve, so this lookup fails and its one
        ' message box is answered with OK.
        UI.Answering(Sub() UI.Click(main, "Get Website IP"), UI.Enter("nosuch.invalid"), UI.Reply(DialogResult.OK, messages))
        Assert.StartsWith("Sorry an error has occured", messages.Single())
    End Sub

    <Fact>
    Public Sub TrayHidesTheWindowUntilTheTrayMenuShowsIt()
        Dim main As MYIP_Basic.App_main = Agreed()
        UI.Click(main, "Tray")
        Assert.False(main.Visible)
        Assert.True(main.NI1.Visible)
        main.ToolStripMenuItem1.PerformClick()
        Assert.True(main.Visible)
        Assert.False(main.NI1.Visible)
    End Sub

    <Fact>
    Public Sub AboutHidesTheMainWindowUntilDone()
        Dim main As MYIP_Basic.App_main = Agreed()
        ' The Help tab is checked first because an unchecked tab's panel stays hidden.
        UI.Find(Of RadioButton)(main, "Help").PerformClick()
        UI.Click(main, "About")
        Assert.False(main.Visible)
        Assert.False(main.Enabled)
        UI.Click(MyProject.Forms.App_About, "Done")
        Assert.True(main.Visible)
        Assert.True(main.Enabled)
    End Sub
End Class
