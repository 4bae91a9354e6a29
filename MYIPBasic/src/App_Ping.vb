Public Class App_Ping

    Private Sub App_Ping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the Done button re-enables the main window; this form has no border or control box
        ' to close it another way.
        App_main.Enabled = False
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        App_main.Enabled = True
        App_main.Focus()
        Me.Close()
    End Sub
    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

        Dim ping As New System.Diagnostics.Process()
        ping.StartInfo.UseShellExecute = False
        ping.StartInfo.RedirectStandardOutput = True

        Try
            ping.StartInfo.FileName = "ping"
            ' Quotes are stripped and the whole entry is wrapped in one pair, so it reaches ping
            ' as a single argument: a"b c becomes "ab c".
            ping.StartInfo.Arguments = """" & TextBox2.Text.Replace("""", "") & """"
            ping.StartInfo.CreateNoWindow = True
            ping.Start()
            ' Reads all output before WaitForExit so ping cannot block on a full output pipe, but
            ' the UI thread waits until ping ends. Doubled CRs are collapsed, e.g. "a\r\r\n"
            ' becomes "a\r\n".
            TextBox1.Text = Replace(ping.StandardOutput.ReadToEnd, vbCr & vbCr, vbCr)
            ping.WaitForExit()
            ping.Close()

        Catch ex As System.ComponentModel.Win32Exception
            ' Only start failures, such as ping not being found, land here.
            TextBox1.Text = "Error Detected:" & vbCrLf
            TextBox1.Text &= ex.Message
        End Try
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim save_dlg As New System.Windows.Forms.SaveFileDialog
        save_dlg.FileName = "Ping Infomation"
        save_dlg.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        save_dlg.CheckPathExists = True
        save_dlg.Title = "MyIP Pro - Save"
        If save_dlg.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub


        Try
            Dim strsave As IO.StreamWriter
            ' Replaces the file, as the dialog's overwrite prompt says; Using closes it even when a
            ' write fails.
            strsave = IO.File.CreateText(save_dlg.FileName)
            Using strsave
                strsave.Write(TextBox1.Text)


                'flushes the content to the text file
                strsave.Flush()
                strsave.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "MyIP Pro - Error")
        End Try

    End Sub
    Private StringToPrint As String
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' PrintPage uses up this copy page by page, so each print starts from the current output.
        StringToPrint = TextBox1.Text

        Try
            ' Any printing failure is reported as a missing printer.
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MyIP Pro - Error")
        End Try
    End Sub

    ''' <summary>
    ''' Draws as much text as fits in the margins less one line height, then asks for another page
    ''' for the rest.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Make a RectangleF structure the same size as the
        ' PrintPageEventArgs.MarginBounds.
        Dim rect As New System.Drawing.RectangleF( _
        e.MarginBounds.Left, e.MarginBounds.Top, _
        e.MarginBounds.Width, e.MarginBounds.Height)

        ' Make a StringFormat object to tell Graphics.DrawString
        ' where to break text.
        Dim string_format As New System.Drawing.StringFormat()

        ' Use this as the text's font.
        Dim printFont As Font = TextBox1.Font

        ' Make a SizeF structure the same size as the
        ' MarginBounds. Subtract the Font height from the
        ' height so we will only print whole lines.
        Dim size As New System.Drawing.SizeF( _
        e.MarginBounds.Width, e.MarginBounds.Height _
        - printFont.GetHeight(e.Graphics))

        ' Break into horizontal blocks at word boundaries.
        string_format.Trimming = _
        System.Drawing.StringTrimming.Word

        ' Find the largest number of characters that
        ' will fit in this rectangle.
        Dim chars_fit, lines_fit As Integer
        e.Graphics.MeasureString(StringToPrint, printFont, _
        size, string_format, _
        chars_fit, lines_fit)

        ' Get the portion of the string that fits.
        Dim line As String = _
        StringToPrint.Substring(0, chars_fit)

        ' Print this portion.
        e.Graphics.DrawString(line, printFont, _
        System.Drawing.Brushes.Black, rect, string_format)

        ' See if there is anything left.
        If chars_fit < StringToPrint.Length Then
            ' Yes. Chop off the part we used and print more.
            StringToPrint = StringToPrint.Substring(chars_fit)

            ' Print subsequent pages.
            e.HasMorePages = True
        Else
            ' No more text. Done.
            e.HasMorePages = False
        End If
    End Sub
End Class
