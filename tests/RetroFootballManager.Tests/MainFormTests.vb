Imports RetroFootballManager.DataSetUtil

Public Class MainFormTests
    Inherits FreshDatabase

    <Fact>
    Public Sub MainWindowHasItsMenusAndButtonsAndExitClosesIt()
        ' The form is built with New rather than as the default instance. Its menus and the four
        ' buttons must be found by name anywhere among its controls.
        Dim form As New MainForm()
        Assert.Equal("Managers", form.Menu.MenuItems(0).Text)
        Assert.Equal("Menu", form.Menu.MenuItems(1).Text)
        For Each name As String In {"ManilaButton1st", "ManilaButton2nd", "ManilaBNextRound", "ManilaBLeagueTable"}
            Assert.IsAssignableFrom(Of Button)(form.Controls.Find(name, True).Single())
        Next
        form.Show()
        Dim exitItem As MenuItem = form.Menu.MenuItems(1).MenuItems(6)
        Assert.Equal("Exit", exitItem.Text)
        ' Exit is the seventh item of the second menu, and closing a shown form disposes it.
        exitItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DesignerUtilAnswersForTheDesktopMscorlib()
        Assert.True(DesignerUtil.IsDesignTime())
        Assert.False(DesignerUtil.IsRunTime())
    End Sub

End Class
