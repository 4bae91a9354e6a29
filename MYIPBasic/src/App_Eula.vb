''' <summary>
''' Records the user's license choice in the saved Agree setting: accepting stores "yes" and
''' re-enables the visible App_About or App_main form, while declining stores "no" and exits the
''' application.
''' </summary>
Public Class App_Eula

    Private Sub ButtonItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        My.Settings.Agree = "yes"
        My.Settings.Save()
        ' App_About is checked first, so if both forms are visible, App_main stays disabled. If
        ' neither is visible, this form stays open.
        If App_About.Visible = True Then
            App_About.Enabled = True
            App_About.Focus()
            Me.Close()
        ElseIf App_main.Visible = True Then
            App_main.Enabled = True
            App_main.Focus()
            Me.Close()
        End If

    End Sub

    Private Sub App_Eula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        App_main.Enabled = False
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        My.Settings.Agree = "no"
        My.Settings.Save()
        Application.Exit()
    End Sub


End Class
