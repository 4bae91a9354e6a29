''' <summary>
''' Checks first start: with fresh settings the EULA opens over a disabled main window, and I Agree
''' stores "yes", enables the main window and hides the EULA.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub FreshSettingsOpenTheEulaAndDisableTheMainWindow()
        Dim main As MYIP_Basic.App_main = StartMain()
        Assert.True(MyProject.Forms.App_Eula.Visible)
        Assert.False(main.Enabled)
    End Sub

    <Fact>
    Public Sub IAgreeSavesYesAndEnablesTheMainWindow()
        Dim main As MYIP_Basic.App_main = StartMain()
        UI.Click(MyProject.Forms.App_Eula, "I Agree")
        Assert.Equal("yes", MYIP_Basic.My.Settings.Agree)
        Assert.True(main.Enabled)
        Assert.False(MyProject.Forms.App_Eula.Visible)
    End Sub
End Class
