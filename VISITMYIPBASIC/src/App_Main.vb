''' <summary>
''' Opens a fixed web address with the system's default handler when the form loads or Button1 is
''' clicked, then exits the application.
''' </summary>
Public Class App_Main

    Private Sub App_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped, so Exit still runs if Process.Start throws.
        On Error Resume Next
        Dim website As String = "http://homepage.example/"
        System.Diagnostics.Process.Start(website)
        Application.Exit()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim website As String = "http://homepage.example/"
        System.Diagnostics.Process.Start(website)
        Application.Exit()
    End Sub
End Class
