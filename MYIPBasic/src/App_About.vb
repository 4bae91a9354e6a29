Imports System.IO
Imports System.Net
Imports System.DirectoryServices
Public Class App_About

    ''' <summary>
    ''' The main window is enabled and shown before closing so focus has somewhere to return.
    ''' </summary>
    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        'On Form Main press Done This is Called
        App_main.Enabled = True
        'reshow Form_Main
        App_main.Visible = True
        ' Focus back to main Form_Main
        App_main.Focus()
        'Call the close command
        Me.Close()
    End Sub
    ''' <summary>
    ''' Done is the only button here that shows the main window again.
    ''' </summary>
    Private Sub App_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'When about prompt is oppend 
        'disable Form_Main Form1
        App_main.Enabled = False
        'Hide Form_Main form1
        App_main.Visible = False
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        'To Open EULA Form
        'Show EULA Form.
        App_Eula.Show()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click

        'Delcear System.Net.WebClient 
        Dim wc As New System.Net.WebClient
        Dim response As Integer
        Dim filever As String
        Dim latestver As String
        ' The running version to compare against; it has to be raised with each release.
        filever = "4.0.0.0"
        ' Blocks the UI thread until the reply arrives; a failed request is reported and ends the
        ' check.
        Try
            latestver = wc.DownloadString("http://www.sample-site.example/file/fileversion.txt")
        Catch ex As Exception
            MsgBox("Sorry an error has occured, Please check your internet connection and try again.")
            Exit Sub
        End Try
        Dim latestVersion As Version = Nothing
        Dim currentVersion As Version = Nothing
        Dim isNewer As Boolean
        If Version.TryParse(latestver.Trim(), latestVersion) AndAlso Version.TryParse(filever, currentVersion) Then
            isNewer = latestVersion > currentVersion
        Else
            ' A reply that is no version number is not taken for a newer version.
            isNewer = False
        End If
        If isNewer Then
            'latestver > filever then there is a new version available.
            response = MessageBox.Show("There is a new verison available." + vbCrLf + "Would you like to download the latest update?", "MYIP Basic Updater", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = Windows.Forms.DialogResult.Yes Then
                Process.Start("http://www.sample-site.example/file/myipbasic.zip")
            Else
                Exit Sub
            End If
        Else
            'latestver <= filever then there is no new version.
            MessageBox.Show("There is no new version available!", "MYIP Basic Updater", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.sample-site.example/")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("http://www.facebook.com/pages/Sample-Studio/100000000000000")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("http://twitter.com/SampleStudio")
    End Sub

End Class
