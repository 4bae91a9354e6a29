Imports System.Net
Imports System.IO

Public Class App_Lookup
    'Lookup using HTTP Request
    Public Function Lookup() As String
        ' The query takes the text typed in the main window's TextBox1 and escapes it, so spaces
        ' or ampersands in the input cannot break the query string.
        Dim url As New Uri("http://whois-lookup.example/file/whois.php?domain=" & Uri.EscapeDataString(App_main.TextBox1.Text))
        'Create an HttpWebRequest
        Dim request As HttpWebRequest = WebRequest.Create(url)
        request.Method = "GET"
        'Send the request and get the response
        Dim response As HttpWebResponse = request.GetResponse()
        'Read the response
        Dim data As New IO.StreamReader(response.GetResponseStream)
        Dim source As String = data.ReadToEnd
        'Close the response
        response.Close()
        ' The raw response is shown as HTML in the browser control, which the Save and Print
        ' buttons later read back.
        WebBrowser1.DocumentText = source
        Return source
    End Function
    'On done clicked
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' The main window was disabled on load, so it must be enabled again before this form
        ' closes or it stays unusable.
        App_main.Enabled = True
        App_main.Focus()
        Me.Close()
    End Sub
    'Click save button
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Dim saveme As New SaveFileDialog()
        Dim text2save As String = WebBrowser1.DocumentText
        saveme.Filter = "WebPage Files (*.htm)|*.htm"
        saveme.CheckPathExists = True
        saveme.Title = "Save"
        ' Cancelling the dialog leaves without writing anything.
        If saveme.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Try
            ' CreateText overwrites an existing file, and errors such as a denied path go to the
            ' message box below.
            Using sw As StreamWriter = File.CreateText(saveme.FileName)
                sw.Write(text2save)
                sw.Flush()
                sw.Close()
            End Using
        Catch e1 As Exception
            MsgBox(e1.Message, MsgBoxStyle.Information, "MyIP Basic - Error")
        End Try
    End Sub
    'Load function perform on load
    Private Sub App_Lookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Disabling the main window makes this form behave like a modal dialog while the lookup
        ' runs.
        App_main.Enabled = False
        ' A failed lookup is reported; Done still enables the main window again.
        Try
            Lookup()
        Catch ex As Exception
            MsgBox("Sorry an error has occured, Please check your internet connection and try again.")
        End Try
    End Sub

    'Text still to be printed
    Dim StringToPrint As String

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        ' PrintPage shortens this field page by page, so it has to be reloaded from the browser on
        ' every print.
        StringToPrint = WebBrowser1.DocumentText
        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox("No Printer Detected", MsgBoxStyle.Information, "MyIP Basic - Error")
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim CharsFitted As Integer
        Dim LinesFilled As Integer
        Dim printFont As System.Drawing.Font = System.Drawing.SystemFonts.DefaultFont
        Dim rectangle As System.Drawing.RectangleF = New System.Drawing.RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, _
                  e.MarginBounds.Width, e.MarginBounds.Height)
        ' The measured height is one font line shorter than the margin box, so the last line is
        ' not clipped at the bottom.
        Dim SizeF As System.Drawing.SizeF = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - printFont.GetHeight(e.Graphics))
        Dim StringFormat As StringFormat = New StringFormat()
        StringFormat.Trimming = StringTrimming.Word
        e.Graphics.MeasureString(StringToPrint, printFont, SizeF, StringFormat, CharsFitted, LinesFilled)
        Dim textToPrint As String = StringToPrint.Substring(0, CharsFitted)
        e.Graphics.DrawString(textToPrint, printFont, System.Drawing.Brushes.Black, rectangle, StringFormat)
        ' For example, with 5000 characters of which 1800 fit, the other 3200 are kept and another
        ' page is requested, until the rest fits.
        If (CharsFitted < StringToPrint.Length) Then
            StringToPrint = StringToPrint.Substring(CharsFitted)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
End Class
