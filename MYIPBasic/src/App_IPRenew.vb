' Runs "ipconfig /renew", shows its output in TextBox1, and lets the user save that text to a file
' or print it. On load the form disables App_main, and only ButtonItem2 re-enables it on close.
' Printing is split between two handlers: ButtonItem1 loads StringToPrint from the text box, and
' each PrintPage call draws one page and removes it from that string.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.IO

Public Class App_IPRenew

    ''' <summary>
    ''' Re-enabling App_main before closing undoes the disable done in Load; otherwise the main form
    ''' would stay unusable.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        App_main.Enabled = True
        App_main.Focus()
        Me.Close()
    End Sub

    Private Sub App_IPRenew_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        App_main.Enabled = False
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Dim myProcess As New Process
        ' RedirectStandardOutput only works when UseShellExecute is False.
        myProcess.StartInfo.UseShellExecute = False
        myProcess.StartInfo.RedirectStandardOutput = True

        Try
            myProcess.StartInfo.FileName = "ipconfig"
            myProcess.StartInfo.Arguments = "/renew"
            myProcess.StartInfo.CreateNoWindow = True
            myProcess.Start()


            ' Reading all the output before WaitForExit keeps ipconfig from stalling on a full
            ' output pipe, but it blocks the UI until ipconfig finishes. Doubled carriage returns
            ' are collapsed, so "a" & vbCr & vbCr & vbLf & "b" becomes "a" & vbCrLf & "b".
            TextBox1.Text = Replace((myProcess.StandardOutput.ReadToEnd), vbCr & vbCr, vbCr)

            myProcess.WaitForExit()
            myProcess.Close()
        Catch objException As Win32Exception
            ' Only a Win32Exception is caught, such as when ipconfig cannot be started.
            TextBox1.Text = "Error Detected:" & vbCrLf
            TextBox1.Text &= objException.Message
        End Try


    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.FileName = "IP Renew Info"
        SaveFileDialog1.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveFileDialog1.CheckPathExists = True
        SaveFileDialog1.Title = "MyIP Pro - Save"
        If SaveFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub


        Try
            Dim oWrite As StreamWriter
            ' Replaces a chosen existing file, as the dialog's overwrite prompt says; Using closes it
            ' even when a write fails.
            oWrite = File.CreateText(SaveFileDialog1.FileName)
            Using oWrite

                oWrite.Write(TextBox1.Text)

                oWrite.Flush()
                oWrite.Close()
            End Using
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Information, "MYIP Basic - Error")
        End Try
    End Sub

    ''' <summary>
    ''' Holds the text not yet printed. PrintPage shortens it after each page, so it must be reset
    ''' before every Print.
    ''' </summary>
    Dim StringToPrint As String

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim sf As New StringFormat()
        Dim font As Font = TextBox1.Font
        Dim rect As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' One line height is subtracted so the measured text leaves room below and the last line
        ' is not cut off when drawn into the full margin rectangle.
        Dim rectSize As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - font.GetHeight(e.Graphics))

        sf.Trimming = StringTrimming.Word

        Dim charsFitted As Integer, linesFilled As Integer

        e.Graphics.MeasureString(StringToPrint, font, rectSize, sf, charsFitted, linesFilled)

        Dim testString As String = StringToPrint.Substring(0, charsFitted)
        e.Graphics.DrawString(testString, font, Brushes.Black, rect, sf)

        ' With 5000 characters and 3000 fitted, the remaining 2000 are kept and HasMorePages makes
        ' PrintPage run again.
        If (charsFitted < StringToPrint.Length) Then
            StringToPrint = StringToPrint.Substring(charsFitted)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        StringToPrint = Me.TextBox1.Text

        Try
            PrintDocument1.Print()
        Catch exp As Exception
            ' Any exception from Print shows this same message.
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MYIP Basic - Error")
        End Try
    End Sub
End Class
