' Runs the main window of a tool that shows the machine's public IP address and host name,
' resolves other host names, lists computers on the local network, and saves or prints the result.
' The shown address lives in TextBox1 and the host name or resolved address in TextBox3; most
' actions fill those two boxes, and saving and printing read them back. Network actions run only
' when the Agree setting is "yes"; when it is "no" the licence form opens instead. Printing works
' in two steps: a button copies the text into StringToPrint, and the page handler then uses it up.
Imports DevComponents.DotNetBar
Imports System.IO
Imports System.Net
Imports System.Drawing.Printing
Imports System.DirectoryServices
Public Class App_main
    ''' <summary>
    ''' Text still waiting to be printed. ButtonItem19 sets it, and each PrintPage call cuts off the
    ''' part it has drawn, so it must be set again before every Print call.
    ''' </summary>
    Private StringToPrint As String
    ''' <summary>
    ''' Returns the raw response body as the public address. It also puts that body in TextBox1 and
    ''' puts the reverse-lookup host name in TextBox3, so callers get the boxes filled as a side
    ''' effect.
    ''' </summary>
    Public Function GetIP() As String
        ' A failing request or lookup throws, and the caller's Try/Catch reports it.
        Dim strRemoteHost As String
        Dim srRemoteHost As StreamReader
        Dim uriGetIP As New Uri("http://ipinfo-home.example/file/curip.php")
        Dim wrkReq As HttpWebRequest = WebRequest.Create(uriGetIP)
        wrkReq.Method = "GET"
        ' GetResponse blocks the UI thread until the server answers, and it throws on a failed
        ' request or a non-success HTTP status.
        Dim wrkRes As HttpWebResponse = wrkReq.GetResponse
        srRemoteHost = New StreamReader(wrkRes.GetResponseStream)
        strRemoteHost = srRemoteHost.ReadToEnd
        wrkRes.Close()
        TextBox1.Text = strRemoteHost
        ' The lookup reads the address back from TextBox1, so it depends on the line above having
        ' set the box first.
        Dim Hostentry As IPHostEntry = Dns.GetHostEntry(TextBox1.Text)
        TextBox3.Text = Hostentry.HostName
        Return strRemoteHost
    End Function
#Region "Simple Method to Determine connection availability"
    ''' <summary>
    ''' Reports True only if a GET to the site completes. Any exception, including an HTTP error
    ''' status, turns into False, so callers never see why it failed.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        Dim objUrl As New System.Uri("http://ipinfo-home.example/")
        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUrl)

        Dim objResp As System.Net.WebResponse
        Try
            objResp = objWebReq.GetResponse
            objResp.Close()
            objWebReq = Nothing
            Return True
        Catch ex As Exception
            If objResp IsNot Nothing Then objResp.Close()
            objWebReq = Nothing
            Return False
        End Try
    End Function
#End Region
    ''' <summary>
    ''' Hides the form and shows the tray icon with a balloon for 5000 ms. The tray menu or a
    ''' double-click on the icon brings the form back and hides the icon again.
    ''' </summary>
    Private Sub ButtonItem35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem35.Click
        Me.Hide()
        NI1.Visible = True
        NI1.Text = "MYIP Basic"
        NI1.BalloonTipText = "Minimized To The Tray" + vbNewLine + "Click This Icon To Display The Main Screen"
        NI1.ShowBalloonTip(5000)
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Me.Show()
        NI1.Visible = False
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub
    Private Sub ButtonItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem26.Click
        Application.Exit()
    End Sub
    Private Sub NI1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NI1.MouseDoubleClick
        Me.Show()
        NI1.Visible = False
    End Sub
    ''' <summary>
    ''' On Error Resume Next means a failed browser launch is silently ignored. The other link
    ''' buttons below use the same pattern.
    ''' </summary>
    Private Sub ButtonItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem25.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://ipinfo-home.example/")
    End Sub
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' The setting is compared as text. "no" opens the licence form, "yes" fetches the address,
        ' and any other value does nothing at all.
        If My.Settings.Agree = "no" Then
            App_Eula.Show()
        Else
            If My.Settings.Agree = "yes" Then
                Try
                    GetIP()
                Catch ex As Exception
                    MsgBox("Sorry an error has occured")
                End Try
            End If
        End If
    End Sub
    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Try
            ' The typed name is resolved forward, the opposite of GetIP's reverse lookup.
            ' Cancelling or typing a bad name makes the lookup throw, and the Catch below reports
            ' it.
            Dim NewIP As IPHostEntry = Dns.GetHostEntry(InputBox("Enter A Website Address (eg: google.com)", "MYIP Basic 3", "google.com", 1))
            Dim ipaddress() As System.Net.IPAddress = NewIP.AddressList
            ' The first resolved address is shown. An empty AddressList throws and is caught below.
            TextBox1.Text = ipaddress(0).ToString
            TextBox3.Text = NewIP.HostName
        Catch ex As Exception
            MsgBox("Sorry an error has occured, Please check your internet connection and try again." + " or try without the http://")
        End Try
    End Sub
    Private Sub ButtonItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem17.Click
#Region "Save"
        ' Saves the two text boxes as two labelled lines. Cancelling the dialog leaves before any
        ' file is touched.
        Dim SaveIP As New SaveFileDialog
        SaveIP.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveIP.CheckPathExists = True
        SaveIP.Title = "Save"
        If SaveIP.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            Dim ipwrite As StreamWriter
            ' This replaces the file, as the dialog's overwrite prompt says; Using closes it even
            ' when a write fails.
            ipwrite = File.CreateText(SaveIP.FileName)
            Using ipwrite
                ipwrite.Write("IP Address: " + TextBox1.Text + vbNewLine + "Host Name: " + TextBox3.Text)
                ipwrite.Flush()
                ipwrite.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "MYIP Basic - Error")
        End Try
#End Region
    End Sub
#Region "Print"
    ''' <summary>
    ''' Called once per page while printing. It draws as much of StringToPrint as fits inside the
    ''' margins, then keeps the rest for the next call.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim MyStringFormat As StringFormat
        Dim myPrintFont As Font
        myPrintFont = TextBox1.Font
        Dim MyPrintArea As RectangleF
        MyPrintArea = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, _
        e.MarginBounds.Width, e.MarginBounds.Height)
        Dim MyFormatSize As SizeF
        ' The measured height is one font line shorter than the margin area. This keeps a partly
        ' cut-off last line from being counted as printed.
        MyFormatSize = New SizeF(e.MarginBounds.Width, _
        e.MarginBounds.Height - myPrintFont.GetHeight(e.Graphics))
        MyStringFormat = New StringFormat()
        MyStringFormat.Trimming = StringTrimming.Word
        Dim myCharsFit As Integer
        Dim myLinesFit As Integer
        ' MeasureString returns, through myCharsFit, how many characters fit in that area when
        ' breaking at words. The Substring below depends on that count.
        e.Graphics.MeasureString(StringToPrint, myPrintFont, _
        MyFormatSize, MyStringFormat, myCharsFit, myLinesFit)
        Dim myString As String = StringToPrint.Substring(0, myCharsFit)
        e.Graphics.DrawString(myString, myPrintFont, _
        System.Drawing.Brushes.Black, MyPrintArea, MyStringFormat)
        ' Example: with 500 characters of which 300 fit, this page draws 300, StringToPrint keeps
        ' the last 200, and HasMorePages asks for another call that prints the rest and stops.
        If myCharsFit < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(myCharsFit)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Only TextBox1 is printed, not the host name. If Print throws for any reason, the user is
    ''' told that no printer was found.
    ''' </summary>
    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        StringToPrint = TextBox1.Text
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MYIP Basic - Error")
        End Try
    End Sub
    ''' <summary>
    ''' On startup a ping that throws marks the connection as off and skips the network listing. A
    ''' ping that does not throw marks it as on and then lists the computers.
    ''' </summary>
    Private Sub App_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NI1.Visible = False
        If My.Settings.Agree = "no" Then
            App_Eula.Show()
        Else
            If My.Settings.Agree = "yes" Then
                Try
                    My.Computer.Network.Ping("www.google.com")
                    LabelItem1.Image = My.Resources.yes16x16
                    LabelItem1.Text = "Connection is ON"
#Region "List Devices On Network"
                    ListView1.Items.Clear()
                    ' Goes through the WinNT directory provider in two levels: each Domain entry
                    ' is opened by path, and its Computer children are added to the list by name
                    ' with image index 0.
                    Dim Domains As DirectoryEntry = New DirectoryEntry()
                    Try
                        Domains.Path = "WinNT:"
                        For Each Domain As DirectoryEntry In Domains.Children
                            If Domain.SchemaClassName = "Domain" Then
                                Dim Computers As DirectoryEntry = New DirectoryEntry()
                                Computers.Path = ("WinNT://" + Domain.Name)
                                For Each Computer As DirectoryEntry In Computers.Children
                                    If Computer.SchemaClassName = "Computer" Then
                                        ListView1.Items.Add(Computer.Name, 0)
                                    End If
                                    ' Every child entry is disposed once it has been read, even
                                    ' when it is not a computer, so directory handles are not held
                                    ' for the rest of the loop.
                                    Computer.Dispose()
                                Next
                                Computers.Dispose()
                            End If
                            Domain.Dispose()
                        Next
                    Catch ex As Exception
                        ' A failed listing shows a message, but the label keeps saying the
                        ' connection is on, because this inner Catch stops the outer one from
                        ' running.
                        MsgBox("Error While Reading Network. Please try again later.")
                    Finally
                        Domains.Dispose()
                        Domains = Nothing
                    End Try
#End Region
                Catch ex As Exception
                    LabelItem1.Image = My.Resources.no16x16
                    LabelItem1.Text = "Connection is OFF"
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks for updates by downloading a version text and comparing it with the version number
    ''' set below. If the download fails, the user is told and nothing else happens.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        If My.Settings.Agree = "no" Then
            App_Eula.Show()
        Else
            If My.Settings.Agree = "yes" Then
                Dim myco As New System.Net.WebClient
                Dim versionnumber As String = "4.0.0.0"
                Dim versioninfo As String
                Try
                    versioninfo = myco.DownloadString("http://ipinfo-home.example/file/fileversion.txt")
                Catch ex As Exception
                    MsgBox("Sorry an error has occured, Please check your internet connection and try again.")
                    Exit Sub
                End Try
                Dim response As Integer
                ' Compared as version numbers; a reply that is no version number is not newer.
                Dim latestVersion As Version = Nothing
                If (Version.TryParse(versioninfo.Trim(), latestVersion) AndAlso latestVersion > New Version(versionnumber)) Then
                    response = MessageBox.Show("There is a new verison available." + vbNewLine + "Would you like to download the latest update?", "MYIP Basic Updater", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If (response = DialogResult.Yes) Then
                        System.Diagnostics.Process.Start("http://ipinfo-home.example/file/myipbasic.zip")
                    End If
                Else
                    MessageBox.Show("There is no new version available!", "MYIP Basic Updater", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' These buttons only open other forms of the program; they pass them no data.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        App_Network.Show()
    End Sub
    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        App_IPRelease.Show()
    End Sub
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        App_IPRenew.Show()
    End Sub
    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        App_About.Show()
    End Sub
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://ipinfo-home.example/help.php")
    End Sub
    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        App_Ping.Show()
    End Sub
    ''' <summary>
    ''' With several items selected the loop runs over all of them, so the last one decides what the
    ''' boxes show. TextBox3 gets the first resolved address, not a host name.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        Dim index As Integer
        For index = 0 To ListView1.SelectedItems.Count - 1
            Try
                TextBox1.Text = ListView1.SelectedItems(index).Text
                Dim NewIP As IPHostEntry = Dns.GetHostEntry(TextBox1.Text)
                Dim ipaddress() As System.Net.IPAddress = NewIP.AddressList
                TextBox3.Text = ipaddress(0).ToString
            Catch ex As Exception
            End Try
        Next index
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        ' When the site answers, GetIP runs, fills both boxes and adds the address to the lookup
        ' page it opens. With On Error Resume Next, an exception from GetIP skips the whole
        ' statement, so no page opens.
        If IsConnectionAvailable() = True Then
            System.Diagnostics.Process.Start("http://whatismyipaddress.com/ip/" + GetIP())
        Else
            If IsConnectionAvailable() = False Then
                MsgBox("Please check your internet connectin and try again.")
            End If
        End If
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        App_Lookup.Show()
    End Sub
    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.wikihow.com/Change-your-IP-Address-%28Windows%29")
    End Sub
    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://en.wikipedia.org/wiki/IP_address")
    End Sub
    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        App_Eula.Show()
    End Sub
    ''' <summary>
    ''' Opens a fixed external page in the default browser. A failed launch is ignored.
    ''' </summary>
    Private Sub Twitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Twitter.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://twitter.com/ExampleDeveloper/")
    End Sub
    Private Sub Facebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Facebook.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/ExampleDeveloper/000000000000000")
    End Sub
    ''' <summary>
    ''' Same flow as ButtonItem2: the setting decides between the licence form and fetching the
    ''' address.
    ''' </summary>
    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        If My.Settings.Agree = "no" Then
            App_Eula.Show()
        Else
            If My.Settings.Agree = "yes" Then
                Try
                    GetIP()
                Catch ex As Exception
                    MsgBox("Sorry an error has occured")
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike the link buttons above, this handler and the next one have no error handling, so an
    ''' exception from Process.Start is not caught here.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start("http://signup.clicksor.com/pub/index.php?ref=REFERRAL_ID")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://adf.ly/?id=ACCOUNT_ID")
    End Sub
End Class
