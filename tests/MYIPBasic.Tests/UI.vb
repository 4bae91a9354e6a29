' Drives the program's windows as a user would: finds controls by their text, and answers the
' modal dialogs (message boxes, input boxes, file dialogs) that an action opens.
Public Module UI
    Public Function Find(Of T As Control)(ByVal root As Control, ByVal text As String) As T
        For Each child As Control In root.Controls
            If TypeOf child Is T AndAlso (text Is Nothing OrElse child.Text = text) Then Return CType(child, T)
            Dim found As T = Find(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ' Follows a link label's link, as a click on it does.
    Public Sub Follow(ByVal root As Control, ByVal text As String)
        Dim link As LinkLabel = Find(Of LinkLabel)(root, text)
        link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    Public Sub Click(ByVal root As Control, ByVal text As String)
        Find(Of Button)(root, text).PerformClick()
        Application.DoEvents()
    End Sub

    ' Picks an entry of the File menu.
    Public Sub Menu(ByVal main As Form, ByVal text As String)
        Find(Of Button)(main, "&File").ContextMenuStrip.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = text).PerformClick()
        Application.DoEvents()
    End Sub

    ' Prints the document as the action makes it print, and returns its pages.
    Public Function Pages(ByVal document As Drawing.Printing.PrintDocument, ByVal action As Action) As Integer
        Dim preview As New Drawing.Printing.PreviewPrintController
        document.PrintController = preview
        action()
        Return preview.GetPreviewPageInfo().Length
    End Function

    ' Runs the action; each modal dialog it opens is handed, in order, to the next answer.
    Public Sub Answering(ByVal action As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim poll As New Timer With {.Interval = 200}
        AddHandler poll.Tick, Sub()
                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not seen.Contains(f))
                                  If dialog IsNot Nothing AndAlso pending.Count > 0 Then
                                      seen.Add(dialog)
                                      ' Answered from the message loop, so this timer goes on while the
                                      ' answer opens another dialog.
                                      dialog.BeginInvoke(pending.Dequeue(), dialog)
                                  End If
                              End Sub
        poll.Start()
        Try
            action()
        Finally
            poll.Stop()
        End Try
        Assert.Empty(pending)
    End Sub

    ' A message box's text, then it is closed with the given answer.
    Public Function Reply(ByVal answer As DialogResult, ByVal seen As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                   box.DialogResult = answer
               End Sub
    End Function

    ' Types the text into a dialog's text field (an input box's, or a file dialog's name, its last
    ' combo box) and confirms.
    Public Function Enter(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim field As Control = If(All(dialog).OfType(Of TextBox)().FirstOrDefault(), All(dialog).Last(Function(c) c.GetType() Is GetType(ComboBox)))
                   field.Text = text
                   CType(All(dialog).First(Function(c) TypeOf c Is Button AndAlso {"OK", "&Save", "Save"}.Contains(c.Text)), Button).PerformClick()
               End Sub
    End Function

    Private Function All(ByVal root As Control) As IEnumerable(Of Control)
        Return root.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(All(c)))
    End Function
End Module

' Each test starts with no window open and the program's settings as on a fresh install.
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Sub New()
        MYIP_Basic.My.Settings.Reset()
    End Sub

    Protected Function StartMain() As MYIP_Basic.App_main
        Dim main As MYIP_Basic.App_main = MyProject.Forms.App_main
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    Protected Function Agreed() As MYIP_Basic.App_main
        MYIP_Basic.My.Settings.Agree = "yes"
        Return StartMain()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class

' The web stand-in, on the port of the http_proxy setting that the tests run with.
Public Module Web
    Private ReadOnly versionFile As String = IO.Path.GetTempFileName()
    Private running As Boolean

    Public Sub Serve(Optional ByVal latestVersion As String = "4.0.0.0")
        IO.File.WriteAllText(versionFile, latestVersion)
        If Not running Then WebServer.WebServer.Start(New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port, versionFile)
        running = True
    End Sub

    Public Sub StopServing()
        If running Then WebServer.WebServer.Stop()
        running = False
    End Sub
End Module

' Maps host names while it lasts, with a hosts file bind-mounted over /etc/hosts (the tests run
' in a private mount namespace).
Public Class HostsMapping
    Implements IDisposable

    Public Sub New(ByVal hosts As String)
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, hosts)
        Run("mount", "--bind " & file & " /etc/hosts")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run("umount", "/etc/hosts")
    End Sub

    Private Shared Sub Run(ByVal command As String, ByVal arguments As String)
        Using p As Process = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
