<Collection("Settings")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowComesUpWithItsMenusAndTheStartupHelp()
        FormMain.SoundLog.RegLocale = "da-DK"
        FormMain.SoundLog.RegShowStartupHelp = True
        Dim main As New FormMain
        ' Load shows the splash for about three seconds, then the startup help.
        main.Show()
        Assert.True(main.IsMdiContainer)
        Assert.Equal(New String() {"&Filer", "&Vindue", "&Hjælp"}, main.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray())
        Assert.Equal("&Hent måledata...", main.MenuItemLogData.Text)
        Assert.Single(main.MdiChildren.OfType(Of FormStartup)())
        main.Close()
    End Sub

End Class
