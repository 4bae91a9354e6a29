Imports DevComponents.DotNetBar

Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub FreshSettingsOpenTheEulaAndDisableTheMainWindow()
        Dim main = StartMain()
        Assert.True(MyProject.Forms.App_Eula.Visible)
        Assert.False(main.Enabled)
    End Sub

    <Fact>
    Public Sub IAgreeSavesYesAndEnablesTheMainWindow()
        Dim main = StartMain()
        UI.Click(MyProject.Forms.App_Eula, "I Agree")
        Assert.Equal("yes", MYIP_Basic.My.Settings.Agree)
        Assert.True(main.Enabled)
        Assert.False(MyProject.Forms.App_Eula.Visible)
    End Sub

    <Fact>
    Public Sub ClickingATabShowsItsPanel()
        Dim main = Agreed()
        UI.Find(Of RadioButton)(main, "IP Tools").PerformClick()
        Application.DoEvents()
        Assert.True(main.RibbonPanel2.Visible)
        Assert.False(main.RibbonPanel3.Visible)
    End Sub
End Class
