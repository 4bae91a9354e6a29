Imports System.IO

Imports System.ComponentModel
Imports System.Drawing.Printing


Public Class App_IPRelease

    Private Sub App_IPRelease_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The main window stays disabled while this one is open. With no border or control box,
        ' Done is the only path shown that enables it again.
        App_main.Enabled = False

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        '###################################################
        '######CLICKING 'DONE' CLOSES THE MODULE############
        '###################################################
        App_main.Enabled = True
        App_main.Focus()
        Me.Close()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        '###################################################
        '######CLICKING 'SAVE' SAVES THE RESULTS############
        '###################################################
        Dim Dialog As New SaveFileDialog()
        Dialog.FileName = "IP Release Info"
        Dialog.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        Dialog.CheckPathExists = True
        Dialog.Title = "MYIP Basic - Save"
        ' Cancelling leaves before any file is opened.
        If Dialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        Try
            Dim fs As StreamWriter
            ' CreateText replaces an existing file, as the dialog's overwrite prompt says, and
            ' creates a missing one; Using closes it even when a write fails.
            fs = File.CreateText(Dialog.FileName)
            Using fs
                fs.Write(TextBox1.Text)
                fs.Flush()
                fs.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "MyIP Basic - Error")
        End Try

    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click

        '###################################################
        '#######################CLICKING 'PRINT'############
        '###################################################
        'Define a string containing the text to be printed

        StringToPrint = TextBox1.Text

        'ERROR CONTROL - NO PRINTER
        Try
            'Print our document to the selected printer
            PrintDocument1.Print()

        Catch exc As Exception

            'We get here if no printer is available
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MyIP Basic - Error")

        End Try

    End Sub
    ''' <summary>
    ''' Filled by the Print click just before Print(), since PrintPage reads this rather than the
    ''' text box.
    ''' </summary>
    Private StringToPrint As String
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws what fits in the margins less one line height; the rest is left in StringToPrint
        ' and HasMorePages asks for another page for it.
        Dim charsFitted, linesFilled As Integer
        e.Graphics.MeasureString(StringToPrint, TextBox1.Font, New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - TextBox1.Font.GetHeight(e.Graphics)), New StringFormat(), charsFitted, linesFilled)
        e.Graphics.DrawString(StringToPrint.Substring(0, charsFitted), TextBox1.Font, Brushes.Black, e.MarginBounds)
        StringToPrint = StringToPrint.Substring(charsFitted)
        e.HasMorePages = StringToPrint <> ""

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        '###################################################
        '#######################CLICKING 'RELEASE IP'############
        '###################################################
        Dim myProcess As New Process()

        ' Don't use a 'Shell' (cmd.exe) - it adds unnecessary noise
        ' and can mess with the ProcessStartInfo.Arguments property
        myProcess.StartInfo.UseShellExecute = False

        ' Redirect to the output so we can display it in our app.
        myProcess.StartInfo.RedirectStandardOutput = True

        Try

            ' Set the process to start and the commandline arguments
            myProcess.StartInfo.FileName = "ipconfig"
            myProcess.StartInfo.Arguments = "/release"

            ' Don't show a black commandline window
            myProcess.StartInfo.CreateNoWindow = True

            ' Start the process
            myProcess.Start()


            ' Stuffing the stream into the Textbox so the newline style appears.
            ' Note: need to replace two enters with a return to simulate
            ' the exact effects of a Windows console window
            TextBox1.Text = Replace(myProcess.StandardOutput.ReadToEnd(), vbCr & vbCr, vbCr)

            ' Waiting only after ReadToEnd has drained the output keeps ipconfig from blocking on
            ' a full pipe. Both calls run on the UI thread, so the window stops responding until
            ' ipconfig exits.
            myProcess.WaitForExit()
            myProcess.Close()


        Catch w As Win32Exception

            ' Likely the file was not found, or the the physical file location is
            ' not in Windows PATH like System32 folder
            TextBox1.Text = "Error Detected:" & vbCr & vbLf
            TextBox1.Text += w.Message

        End Try

    End Sub


End Class
