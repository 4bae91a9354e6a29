''' <summary>
''' Checks the tool windows reached from the main window's tabs by clicking their buttons and
''' reading their text boxes. Open selects a tab's radio button, clicks an opener button and takes
''' the newest open form as the tool window. The tests then check how the main window is disabled
''' and re-enabled, the ping output, saving and overwriting files, and page counts when printing.
''' Every test starts from Agreed, so the main window opens past the agreement, and the dialogs each
''' action raises are answered in order by UI.Answering.
''' </summary>
Public Class ToolTests
    Inherits ProgramTest

    Private Function Open(ByVal main As Form, ByVal tab As String, ByVal button As String) As Form
        UI.Find(Of RadioButton)(main, tab).PerformClick()
        UI.Click(main, button)
        ' The window the button opened is the last entry of Application.OpenForms.
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    <Theory>
    <InlineData("Start Here", "Get Network IP", "Scan Network", "Host Name")>
    <InlineData("IP Tools", "Renew IP", "Renew IP", "Renewing")>
    <InlineData("IP Tools", "Release IP", "Release IP", "Releasing")>
    Public Sub IPConfigWindowsShowTheCommandsOutputWhileMainIsDisabled(ByVal tab As String, ByVal opener As String, ByVal command As String, ByVal expected As String)
        Dim main As MYIP_Basic.App_main = Agreed()
        Dim window As Form = Open(main, tab, opener)
        Assert.False(main.Enabled)
        UI.Click(window, command)
        ' A Nothing text makes Find return the first TextBox found depth-first, which is where
        ' each command's output is expected.
        Assert.Contains(expected, UI.Find(Of TextBox)(window, Nothing).Text)
        Assert.Contains("127.0.0.1", UI.Find(Of TextBox)(window, Nothing).Text)
        UI.Click(window, "Done")
        Assert.True(main.Enabled)
    End Sub

    <Fact>
    Public Sub PingShowsFourEchoesOfTheHostAndNothingForAnEmptyBox()
        Dim window As MYIP_Basic.App_Ping = CType(Open(Agreed(), "IP Tools", "Ping IP / Website"), MYIP_Basic.App_Ping)
        window.TextBox2.Text = "localhost"
        UI.Click(window, "Ping IP")
        Assert.Contains("4 packets transmitted, 4 received", window.TextBox1.Text)
        window.TextBox2.Text = ""
        UI.Click(window, "Ping IP")
        ' An empty host box must leave the output box empty.
        Assert.Equal("", window.TextBox1.Text)
    End Sub

    <Theory>
    <InlineData("Start Here", "Get Network IP")>
    <InlineData("IP Tools", "Renew IP")>
    <InlineData("IP Tools", "Release IP")>
    <InlineData("IP Tools", "Ping IP / Website")>
    Public Sub SaveReplacesTheChosenFileOrSaysWhyItCannot(ByVal tab As String, ByVal opener As String)
        Dim window As Form = Open(Agreed(), tab, opener)
        ' Single requires exactly one control named TextBox1 at any depth of the window.
        Dim output As TextBox = CType(window.Controls.Find("TextBox1", True).Single(), TextBox)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        output.Text = "old output"
        ' The file does not exist yet, so only the file dialog is answered, and Answering fails if
        ' any queued answer is left over.
        UI.Answering(Sub() UI.Click(window, "Save"), UI.Enter(file))
        output.Text = "output"
        ' The file now exists, so a second dialog, the overwrite question, follows the file dialog
        ' and is answered Yes.
        UI.Answering(Sub() UI.Click(window, "Save"), UI.Enter(file), UI.Reply(DialogResult.Yes, New List(Of String)))
        Assert.Equal("output", IO.File.ReadAllText(file))
        ' A file on a full disk: a small file system, filled up (the tests run in their own mount
        ' namespace).
        Dim disk As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        ' A 4k tmpfs takes the 4096-byte fill file below and has no room left for output.txt.
        Process.Start("mount", "-t tmpfs -o size=4k tmpfs " & disk).WaitForExit()
        IO.File.WriteAllBytes(IO.Path.Combine(disk, "fill"), New Byte(4095) {})
        Dim messages As New List(Of String)
        UI.Answering(Sub() UI.Click(window, "Save"), UI.Enter(IO.Path.Combine(disk, "output.txt")), UI.Reply(DialogResult.OK, messages))
        ' Exactly one message box is expected, and its text starts with the disk-full notice.
        Assert.StartsWith("Disk full", messages.Single())
    End Sub

    <Fact>
    Public Sub LongOutputPrintsOnMorePages()
        ' 200 numbered lines are joined with CRLF, which is more than one printed page holds.
        Dim longText As String = String.Join(vbCrLf, Enumerable.Range(1, 200).Select(Function(i) "line " & i))
        Dim network As MYIP_Basic.App_Network = CType(Open(Agreed(), "Start Here", "Get Network IP"), MYIP_Basic.App_Network)
        network.TextBox1.Text = longText
        ' Pages swaps in a preview controller, so nothing reaches a printer and only the generated
        ' pages are counted.
        Assert.True(UI.Pages(network.PrintDocument1, Sub() UI.Click(network, "Print")) > 1)
        UI.Click(network, "Done")
        ' The default instance is the same main form that Agreed showed.
        Dim release As MYIP_Basic.App_IPRelease = CType(Open(MyProject.Forms.App_main, "IP Tools", "Release IP"), MYIP_Basic.App_IPRelease)
        release.TextBox1.Text = longText
        Assert.True(UI.Pages(release.PrintDocument1, Sub() UI.Click(release, "Print")) > 1)
    End Sub

    <Fact>
    Public Sub FileSaveWritesTheAddressAndHostName()
        Dim main As MYIP_Basic.App_main = Agreed()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        main.TextBox1.Text = "127.0.0.1"
        main.TextBox3.Text = "localhost"
        IO.File.WriteAllText(file, "old")
        ' The pre-existing "old" file makes the save ask to overwrite, and that question is
        ' answered Yes.
        UI.Answering(Sub() UI.Menu(main, "&Save..."), UI.Enter(file), UI.Reply(DialogResult.Yes, New List(Of String)))
        ' The two lines are separated by vbNewLine, with no trailing newline.
        Assert.Equal("IP Address: 127.0.0.1" & vbNewLine & "Host Name: localhost", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub FilePrintPrintsTheIPBox()
        Dim main As MYIP_Basic.App_main = Agreed()
        main.TextBox1.Text = "127.0.0.1"
        ' A single address fits on exactly one page.
        Assert.Equal(1, UI.Pages(main.PrintDocument1, Sub() UI.Menu(main, "&Print...")))
    End Sub
End Class
