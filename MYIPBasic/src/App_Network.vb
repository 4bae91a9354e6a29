' Shows network configuration text in TextBox1 and lets the user save or print it. ButtonItem3
' fills the box with the output of "ipconfig /all". ButtonItem4 writes the box to a chosen file.
' ButtonItem1 copies the text into StringToPrint, which PrintDocument1_PrintPage uses up page by
' page. Loading the form disables App_main, and ButtonItem2 re-enables and focuses it before
' closing.
Imports System.IO

Public Class App_Network
    ''' <summary>
    ''' Holds the text not yet printed. ButtonItem1 resets it to the whole box, and each PrintPage
    ''' call cuts off what it drew.
    ''' </summary>
    Private StringToPrint As String


    Private Sub App_Network_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        App_main.Enabled = False
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        App_main.Enabled = True : App_main.Focus()
        Me.Close()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim SaveFile As New SaveFileDialog
        Dim MyFileStream As StreamWriter
        SaveFile.Filter = "Plain Text Files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveFile.CheckPathExists = True
        SaveFile.Title = "Save"
        If SaveFile.ShowDialog(Me) <> DialogResult.OK Then Exit Sub


        Try
            ' CreateText replaces an existing file, as the dialog's overwrite prompt says; Using
            ' closes it even when a write fails.
            MyFileStream = File.CreateText(SaveFile.FileName)
            Using MyFileStream
                MyFileStream.Write(TextBox1.Text)
                MyFileStream.Flush()
                MyFileStream.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "MyIP Basic - Error")
        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printFont As Font
        Dim prntArea As SizeF
        Dim drawFormat As StringFormat
        Dim charsFitted, linesFitted As Integer
        Dim printStr As String
        Dim printRect As RectangleF

        drawFormat = New StringFormat

        printFont = TextBox1.Font

        printRect = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)

        ' The measuring area is one font line shorter than the drawing rectangle, so the counted
        ' text is sure to fit inside the rectangle.
        prntArea = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - printFont.GetHeight(e.Graphics))

        drawFormat.Trimming = StringTrimming.Word

        ' charsFitted returns how many characters fit on the page. For example, if 1800 of 5000
        ' fit, the next page starts at character 1800.
        e.Graphics.MeasureString(StringToPrint, printFont, prntArea, drawFormat, charsFitted, linesFitted)

        printStr = StringToPrint.Substring(0, charsFitted)

        e.Graphics.DrawString(printStr, printFont, Brushes.Black, printRect, drawFormat)

        ' Printing keeps requesting pages until the remaining string fits entirely on one page.
        If charsFitted < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(charsFitted)
            e.HasMorePages = True

        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        StringToPrint = TextBox1.Text
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            ' Any failure from Print is reported as a missing printer.
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MyIP Basic - Error")

        End Try
    End Sub


    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

        Dim pProcess As New Process

        pProcess.StartInfo.UseShellExecute = False
        pProcess.StartInfo.RedirectStandardOutput = True
        Try

            pProcess.StartInfo.FileName = "ipconfig"
            pProcess.StartInfo.Arguments = "/all"
            pProcess.StartInfo.CreateNoWindow = True
            pProcess.Start()

            ' The output is read to the end before WaitForExit, so a full output pipe cannot stall
            ' the child. Doubled CRs collapse, so CR CR LF becomes CR LF.
            TextBox1.Text = Replace(pProcess.StandardOutput.ReadToEnd, vbCr & vbCr, vbCr)
            pProcess.WaitForExit()
            pProcess.Close()
        Catch ex As System.ComponentModel.Win32Exception
            MsgBox(ex.Message + ". " + "Error Detected.")
        End Try
    End Sub

End Class
